<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSupplier
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TxtSName = New CtrlLib.NumText
        Me.TxtSAddr = New CtrlLib.NumText
        Me.TxtSPhone = New CtrlLib.NumText
        Me.TxtSEMail = New CtrlLib.NumText
        Me.TxtTinNo = New CtrlLib.NumText
        Me.TxtPName = New CtrlLib.NumText
        Me.TxtPDesig = New CtrlLib.NumText
        Me.TxtPAddr = New CtrlLib.NumText
        Me.TxtPPhone = New CtrlLib.NumText
        Me.BtnSave = New System.Windows.Forms.Button
        Me.BtnNew = New System.Windows.Forms.Button
        Me.BtnDel = New System.Windows.Forms.Button
        Me.BtnClose = New System.Windows.Forms.Button
        Me.TxtSCode = New CtrlLib.NumText
        Me.BtnSearch = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.CmbCateg = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.CmbPlace = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.L6 = New System.Windows.Forms.Label
        Me.L5 = New System.Windows.Forms.Label
        Me.L4 = New System.Windows.Forms.Label
        Me.L3 = New System.Windows.Forms.Label
        Me.L2 = New System.Windows.Forms.Label
        Me.L1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtSName
        '
        Me.TxtSName.ContentType = CtrlLib.TextType.String
        Me.TxtSName.FocusColor = System.Drawing.Color.Empty
        Me.TxtSName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSName.GetKeyPress = True
        Me.TxtSName.Location = New System.Drawing.Point(118, 47)
        Me.TxtSName.MaxLength = 50
        Me.TxtSName.Name = "TxtSName"
        Me.TxtSName.NextControl = Me.TxtSAddr
        Me.TxtSName.Size = New System.Drawing.Size(252, 22)
        Me.TxtSName.TabIndex = 1
        Me.TxtSName.TextChangeMessage = Nothing
        '
        'TxtSAddr
        '
        Me.TxtSAddr.ContentType = CtrlLib.TextType.String
        Me.TxtSAddr.FocusColor = System.Drawing.Color.Empty
        Me.TxtSAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSAddr.GetKeyPress = True
        Me.TxtSAddr.Location = New System.Drawing.Point(118, 76)
        Me.TxtSAddr.MaxLength = 150
        Me.TxtSAddr.Multiline = True
        Me.TxtSAddr.Name = "TxtSAddr"
        Me.TxtSAddr.NextControl = Me.TxtSPhone
        Me.TxtSAddr.Size = New System.Drawing.Size(252, 54)
        Me.TxtSAddr.TabIndex = 2
        Me.TxtSAddr.TextChangeMessage = Nothing
        '
        'TxtSPhone
        '
        Me.TxtSPhone.ContentType = CtrlLib.TextType.String
        Me.TxtSPhone.FocusColor = System.Drawing.Color.Empty
        Me.TxtSPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSPhone.GetKeyPress = True
        Me.TxtSPhone.Location = New System.Drawing.Point(118, 186)
        Me.TxtSPhone.MaxLength = 50
        Me.TxtSPhone.Name = "TxtSPhone"
        Me.TxtSPhone.NextControl = Me.TxtSEMail
        Me.TxtSPhone.Size = New System.Drawing.Size(252, 22)
        Me.TxtSPhone.TabIndex = 4
        Me.TxtSPhone.TextChangeMessage = Nothing
        '
        'TxtSEMail
        '
        Me.TxtSEMail.ContentType = CtrlLib.TextType.String
        Me.TxtSEMail.FocusColor = System.Drawing.Color.Empty
        Me.TxtSEMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSEMail.GetKeyPress = True
        Me.TxtSEMail.Location = New System.Drawing.Point(118, 213)
        Me.TxtSEMail.MaxLength = 50
        Me.TxtSEMail.Name = "TxtSEMail"
        Me.TxtSEMail.NextControl = Me.TxtTinNo
        Me.TxtSEMail.Size = New System.Drawing.Size(252, 22)
        Me.TxtSEMail.TabIndex = 5
        Me.TxtSEMail.TextChangeMessage = Nothing
        '
        'TxtTinNo
        '
        Me.TxtTinNo.ContentType = CtrlLib.TextType.String
        Me.TxtTinNo.FocusColor = System.Drawing.Color.Empty
        Me.TxtTinNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTinNo.GetKeyPress = True
        Me.TxtTinNo.Location = New System.Drawing.Point(118, 239)
        Me.TxtTinNo.MaxLength = 50
        Me.TxtTinNo.Name = "TxtTinNo"
        Me.TxtTinNo.NextControl = Me.TxtPName
        Me.TxtTinNo.Size = New System.Drawing.Size(252, 22)
        Me.TxtTinNo.TabIndex = 6
        Me.TxtTinNo.TextChangeMessage = Nothing
        '
        'TxtPName
        '
        Me.TxtPName.ContentType = CtrlLib.TextType.String
        Me.TxtPName.FocusColor = System.Drawing.Color.Empty
        Me.TxtPName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPName.GetKeyPress = True
        Me.TxtPName.Location = New System.Drawing.Point(414, 72)
        Me.TxtPName.MaxLength = 50
        Me.TxtPName.Name = "TxtPName"
        Me.TxtPName.NextControl = Me.TxtPDesig
        Me.TxtPName.Size = New System.Drawing.Size(208, 22)
        Me.TxtPName.TabIndex = 8
        Me.TxtPName.TextChangeMessage = Nothing
        '
        'TxtPDesig
        '
        Me.TxtPDesig.ContentType = CtrlLib.TextType.String
        Me.TxtPDesig.FocusColor = System.Drawing.Color.Empty
        Me.TxtPDesig.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPDesig.GetKeyPress = True
        Me.TxtPDesig.Location = New System.Drawing.Point(414, 114)
        Me.TxtPDesig.MaxLength = 50
        Me.TxtPDesig.Name = "TxtPDesig"
        Me.TxtPDesig.NextControl = Me.TxtPAddr
        Me.TxtPDesig.Size = New System.Drawing.Size(208, 22)
        Me.TxtPDesig.TabIndex = 9
        Me.TxtPDesig.TextChangeMessage = Nothing
        '
        'TxtPAddr
        '
        Me.TxtPAddr.ContentType = CtrlLib.TextType.String
        Me.TxtPAddr.FocusColor = System.Drawing.Color.Empty
        Me.TxtPAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPAddr.GetKeyPress = True
        Me.TxtPAddr.Location = New System.Drawing.Point(414, 157)
        Me.TxtPAddr.MaxLength = 150
        Me.TxtPAddr.Multiline = True
        Me.TxtPAddr.Name = "TxtPAddr"
        Me.TxtPAddr.NextControl = Me.TxtPPhone
        Me.TxtPAddr.Size = New System.Drawing.Size(208, 70)
        Me.TxtPAddr.TabIndex = 10
        Me.TxtPAddr.TextChangeMessage = Nothing
        '
        'TxtPPhone
        '
        Me.TxtPPhone.ContentType = CtrlLib.TextType.String
        Me.TxtPPhone.FocusColor = System.Drawing.Color.Empty
        Me.TxtPPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPPhone.GetKeyPress = True
        Me.TxtPPhone.Location = New System.Drawing.Point(414, 242)
        Me.TxtPPhone.MaxLength = 50
        Me.TxtPPhone.Name = "TxtPPhone"
        Me.TxtPPhone.NextControl = Me.BtnSave
        Me.TxtPPhone.Size = New System.Drawing.Size(208, 22)
        Me.TxtPPhone.TabIndex = 11
        Me.TxtPPhone.TextChangeMessage = Nothing
        '
        'BtnSave
        '
        Me.BtnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BtnSave.Enabled = False
        Me.BtnSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSave.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnSave.Location = New System.Drawing.Point(345, 359)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(81, 24)
        Me.BtnSave.TabIndex = 7
        Me.BtnSave.Text = "Add"
        Me.BtnSave.UseVisualStyleBackColor = False
        '
        'BtnNew
        '
        Me.BtnNew.BackColor = System.Drawing.Color.Silver
        Me.BtnNew.Enabled = False
        Me.BtnNew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnNew.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnNew.Location = New System.Drawing.Point(516, 359)
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(81, 24)
        Me.BtnNew.TabIndex = 6
        Me.BtnNew.Text = "New"
        Me.BtnNew.UseVisualStyleBackColor = False
        '
        'BtnDel
        '
        Me.BtnDel.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BtnDel.Enabled = False
        Me.BtnDel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnDel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnDel.Location = New System.Drawing.Point(432, 359)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(81, 24)
        Me.BtnDel.TabIndex = 8
        Me.BtnDel.Text = "Delete"
        Me.BtnDel.UseVisualStyleBackColor = False
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnClose.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnClose.Location = New System.Drawing.Point(523, 281)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(99, 24)
        Me.BtnClose.TabIndex = 13
        Me.BtnClose.Text = "Close"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'TxtSCode
        '
        Me.TxtSCode.ContentType = CtrlLib.TextType.String
        Me.TxtSCode.FocusColor = System.Drawing.Color.Empty
        Me.TxtSCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSCode.GetKeyPress = True
        Me.TxtSCode.Location = New System.Drawing.Point(118, 19)
        Me.TxtSCode.MaxLength = 50
        Me.TxtSCode.Name = "TxtSCode"
        Me.TxtSCode.NextControl = Me.TxtSName
        Me.TxtSCode.Size = New System.Drawing.Size(252, 22)
        Me.TxtSCode.TabIndex = 0
        Me.TxtSCode.TextChangeMessage = Nothing
        '
        'BtnSearch
        '
        Me.BtnSearch.BackColor = System.Drawing.Color.Silver
        Me.BtnSearch.Enabled = False
        Me.BtnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSearch.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSearch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnSearch.Location = New System.Drawing.Point(266, 359)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(73, 23)
        Me.BtnSearch.TabIndex = 22
        Me.BtnSearch.Text = "Search"
        Me.BtnSearch.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.CmbCateg)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.CmbPlace)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TxtPPhone)
        Me.GroupBox1.Controls.Add(Me.TxtPAddr)
        Me.GroupBox1.Controls.Add(Me.TxtPDesig)
        Me.GroupBox1.Controls.Add(Me.TxtPName)
        Me.GroupBox1.Controls.Add(Me.L6)
        Me.GroupBox1.Controls.Add(Me.L5)
        Me.GroupBox1.Controls.Add(Me.L4)
        Me.GroupBox1.Controls.Add(Me.L3)
        Me.GroupBox1.Controls.Add(Me.L2)
        Me.GroupBox1.Controls.Add(Me.L1)
        Me.GroupBox1.Controls.Add(Me.TxtSAddr)
        Me.GroupBox1.Controls.Add(Me.BtnClose)
        Me.GroupBox1.Controls.Add(Me.BtnDel)
        Me.GroupBox1.Controls.Add(Me.BtnSearch)
        Me.GroupBox1.Controls.Add(Me.BtnSave)
        Me.GroupBox1.Controls.Add(Me.BtnNew)
        Me.GroupBox1.Controls.Add(Me.TxtSCode)
        Me.GroupBox1.Controls.Add(Me.TxtSName)
        Me.GroupBox1.Controls.Add(Me.TxtSPhone)
        Me.GroupBox1.Controls.Add(Me.TxtTinNo)
        Me.GroupBox1.Controls.Add(Me.TxtSEMail)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(654, 319)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(413, 281)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 24)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CmbCateg
        '
        Me.CmbCateg.FormattingEnabled = True
        Me.CmbCateg.Location = New System.Drawing.Point(413, 34)
        Me.CmbCateg.Name = "CmbCateg"
        Me.CmbCateg.Size = New System.Drawing.Size(209, 21)
        Me.CmbCateg.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(410, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "Category"
        '
        'CmbPlace
        '
        Me.CmbPlace.FormattingEnabled = True
        Me.CmbPlace.Location = New System.Drawing.Point(118, 138)
        Me.CmbPlace.Name = "CmbPlace"
        Me.CmbPlace.Size = New System.Drawing.Size(251, 21)
        Me.CmbPlace.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Place"
        '
        'L6
        '
        Me.L6.AutoSize = True
        Me.L6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6.Location = New System.Drawing.Point(8, 247)
        Me.L6.Name = "L6"
        Me.L6.Size = New System.Drawing.Size(45, 13)
        Me.L6.TabIndex = 28
        Me.L6.Text = "Label5"
        '
        'L5
        '
        Me.L5.AutoSize = True
        Me.L5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L5.Location = New System.Drawing.Point(8, 216)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(45, 13)
        Me.L5.TabIndex = 27
        Me.L5.Text = "Label4"
        '
        'L4
        '
        Me.L4.AutoSize = True
        Me.L4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L4.Location = New System.Drawing.Point(8, 189)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(45, 13)
        Me.L4.TabIndex = 26
        Me.L4.Text = "Label3"
        '
        'L3
        '
        Me.L3.AutoSize = True
        Me.L3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.Location = New System.Drawing.Point(8, 86)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(45, 13)
        Me.L3.TabIndex = 25
        Me.L3.Text = "Label2"
        '
        'L2
        '
        Me.L2.AutoSize = True
        Me.L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.Location = New System.Drawing.Point(8, 56)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(45, 13)
        Me.L2.TabIndex = 24
        Me.L2.Text = "Label1"
        '
        'L1
        '
        Me.L1.AutoSize = True
        Me.L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.Location = New System.Drawing.Point(8, 24)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(45, 13)
        Me.L1.TabIndex = 23
        Me.L1.Text = "Label1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(410, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Contact Person"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(412, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Designation"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(413, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Address"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(412, 230)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "Phone"
        '
        'FrmSupplier
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(670, 334)
        Me.Controls.Add(Me.GroupBox1)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmSupplier"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Register"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TxtSName As CtrlLib.NumText
    Friend WithEvents TxtSAddr As CtrlLib.NumText
    Friend WithEvents TxtSPhone As CtrlLib.NumText
    Friend WithEvents TxtSEMail As CtrlLib.NumText
    Friend WithEvents TxtTinNo As CtrlLib.NumText
    Friend WithEvents BtnNew As System.Windows.Forms.Button
    Friend WithEvents BtnDel As System.Windows.Forms.Button
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents TxtSCode As CtrlLib.NumText
    Friend WithEvents BtnSearch As System.Windows.Forms.Button
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents L6 As System.Windows.Forms.Label
    Friend WithEvents L5 As System.Windows.Forms.Label
    Friend WithEvents L4 As System.Windows.Forms.Label
    Friend WithEvents L3 As System.Windows.Forms.Label
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtPPhone As CtrlLib.NumText
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtPAddr As CtrlLib.NumText
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtPDesig As CtrlLib.NumText
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtPName As CtrlLib.NumText
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CmbPlace As System.Windows.Forms.ComboBox
    Public frmType As PersonType
    Private txt As String
    Public LVI As System.Windows.Forms.ListViewItem
    Friend WithEvents CmbCateg As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public parent1 As frmSupplierManager
End Class
