Partial Class FrmSales
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Friend WithEvents TxtLocn As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CmbBatch As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtStock As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ChkPrint As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TxtBillNo As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TxtIDesc As CtrlLib.NumText
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TxtSName As CtrlLib.NumText
    Friend WithEvents TxtSAddr As CtrlLib.NumText
    Friend WithEvents TxtSPhone As CtrlLib.NumText
    Friend WithEvents TxtTinNo As CtrlLib.NumText
    Friend WithEvents TxtPRate As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TxtMRate As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TxtTaxP As CtrlLib.NumText
    Friend WithEvents TxtTotQty As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TxtTaxTot As System.Windows.Forms.Label
    Friend WithEvents TxtBillAmt As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TxtEDate As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dg As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents dgcsSlno As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsICode As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsIName As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsTRate As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsIRate As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsQty As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsGValue As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsCDisc As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsNValue As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsTaxAmt As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsTotal As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsGift As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TxtSCode As CtrlLib.NumText
    Friend WithEvents TxtICode As CtrlLib.NumText
    Friend WithEvents TxtIName As System.Windows.Forms.Label
    Friend WithEvents TxtGross As System.Windows.Forms.Label
    Friend WithEvents TxtQty As CtrlLib.NumText
    Friend WithEvents TxtFree As CtrlLib.NumText
    Friend WithEvents TxtTotAmt As System.Windows.Forms.Label
    Friend WithEvents TxtNet As System.Windows.Forms.Label
    Friend WithEvents TxtTaxAmt As System.Windows.Forms.Label
    Friend WithEvents TxtDisc As CtrlLib.NumText
    Friend WithEvents TxtPaid As CtrlLib.NumText
    Friend WithEvents TxtGTot As System.Windows.Forms.Label
    Friend WithEvents aa As System.Windows.Forms.Label
    Friend WithEvents TxtBal As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BtnAdd As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents dgcsbatchid As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtSRate As CtrlLib.NumText
    Friend WithEvents DtpBDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dgcsedate As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PPv As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PDoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents PDlg As System.Windows.Forms.PrintDialog
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSales))
        Me.TxtSCode = New CtrlLib.NumText
        Me.TxtICode = New CtrlLib.NumText
        Me.TxtQty = New CtrlLib.NumText
        Me.TxtDisc = New CtrlLib.NumText
        Me.TxtFree = New CtrlLib.NumText
        Me.BtnAdd = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.DtpBDate = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.dg = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.dgcsSlno = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsICode = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsIName = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsTRate = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsIRate = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsQty = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsGValue = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsCDisc = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsNValue = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsTaxAmt = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsTotal = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsGift = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsbatchid = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsedate = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TxtIName = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TxtGross = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TxtSRate = New CtrlLib.NumText
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.TxtTotAmt = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TxtNet = New System.Windows.Forms.Label
        Me.TxtTaxAmt = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TxtPaid = New CtrlLib.NumText
        Me.Label24 = New System.Windows.Forms.Label
        Me.TxtGTot = New System.Windows.Forms.Label
        Me.aa = New System.Windows.Forms.Label
        Me.TxtBal = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.BtnSave = New System.Windows.Forms.Button
        Me.BtnClose = New System.Windows.Forms.Button
        Me.PPv = New System.Windows.Forms.PrintPreviewDialog
        Me.PDoc = New System.Drawing.Printing.PrintDocument
        Me.PDlg = New System.Windows.Forms.PrintDialog
        Me.TxtLocn = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.CmbBatch = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TxtStock = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.TxtEDate = New System.Windows.Forms.Label
        Me.ChkPrint = New System.Windows.Forms.CheckBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TxtBillNo = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.TxtIDesc = New CtrlLib.NumText
        Me.Label7 = New System.Windows.Forms.Label
        Me.TxtSName = New CtrlLib.NumText
        Me.TxtSAddr = New CtrlLib.NumText
        Me.TxtSPhone = New CtrlLib.NumText
        Me.TxtTinNo = New CtrlLib.NumText
        Me.TxtPRate = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TxtMRate = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TxtTaxP = New CtrlLib.NumText
        Me.TxtTotQty = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TxtTaxTot = New System.Windows.Forms.Label
        Me.TxtBillAmt = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtSCode
        '
        Me.TxtSCode.ContentType = CtrlLib.TextType.TypeDigit
        Me.TxtSCode.FocusColor = System.Drawing.Color.Empty
        Me.TxtSCode.GetKeyPress = True
        Me.TxtSCode.Location = New System.Drawing.Point(114, 20)
        Me.TxtSCode.Name = "TxtSCode"
        Me.TxtSCode.NextControl = Me.TxtICode
        Me.TxtSCode.Size = New System.Drawing.Size(113, 20)
        Me.TxtSCode.TabIndex = 0
        Me.TxtSCode.TextChangeMessage = Nothing
        '
        'TxtICode
        '
        Me.TxtICode.ContentType = CtrlLib.TextType.TypeDigit
        Me.TxtICode.FocusColor = System.Drawing.Color.Empty
        Me.TxtICode.GetKeyPress = True
        Me.TxtICode.Location = New System.Drawing.Point(114, 113)
        Me.TxtICode.Name = "TxtICode"
        Me.TxtICode.NextControl = Nothing
        Me.TxtICode.Size = New System.Drawing.Size(113, 20)
        Me.TxtICode.TabIndex = 3
        Me.TxtICode.TextChangeMessage = Nothing
        '
        'TxtQty
        '
        Me.TxtQty.ContentType = CtrlLib.TextType.TypeFloat
        Me.TxtQty.FocusColor = System.Drawing.Color.Empty
        Me.TxtQty.GetKeyPress = True
        Me.TxtQty.Location = New System.Drawing.Point(114, 205)
        Me.TxtQty.Name = "TxtQty"
        Me.TxtQty.NextControl = Me.TxtDisc
        Me.TxtQty.Size = New System.Drawing.Size(89, 20)
        Me.TxtQty.TabIndex = 35
        Me.TxtQty.TextChangeMessage = Nothing
        '
        'TxtDisc
        '
        Me.TxtDisc.ContentType = CtrlLib.TextType.TypeFloat
        Me.TxtDisc.FocusColor = System.Drawing.Color.Empty
        Me.TxtDisc.GetKeyPress = True
        Me.TxtDisc.Location = New System.Drawing.Point(455, 205)
        Me.TxtDisc.Name = "TxtDisc"
        Me.TxtDisc.NextControl = Me.TxtFree
        Me.TxtDisc.Size = New System.Drawing.Size(92, 20)
        Me.TxtDisc.TabIndex = 25
        Me.TxtDisc.TextChangeMessage = Nothing
        '
        'TxtFree
        '
        Me.TxtFree.ContentType = CtrlLib.TextType.TypeFloat
        Me.TxtFree.FocusColor = System.Drawing.Color.Empty
        Me.TxtFree.GetKeyPress = True
        Me.TxtFree.Location = New System.Drawing.Point(628, 235)
        Me.TxtFree.Name = "TxtFree"
        Me.TxtFree.NextControl = Me.BtnAdd
        Me.TxtFree.Size = New System.Drawing.Size(95, 20)
        Me.TxtFree.TabIndex = 33
        Me.TxtFree.TextChangeMessage = Nothing
        '
        'BtnAdd
        '
        Me.BtnAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAdd.Location = New System.Drawing.Point(743, 203)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(80, 23)
        Me.BtnAdd.TabIndex = 40
        Me.BtnAdd.Text = "Add"
        Me.BtnAdd.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Customer Code"
        '
        'DtpBDate
        '
        Me.DtpBDate.CustomFormat = "dd-MMM-yyyy"
        Me.DtpBDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpBDate.Location = New System.Drawing.Point(557, 47)
        Me.DtpBDate.Name = "DtpBDate"
        Me.DtpBDate.Size = New System.Drawing.Size(98, 20)
        Me.DtpBDate.TabIndex = 1
        Me.DtpBDate.Value = New Date(2001, 1, 1, 0, 50, 41, 861)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(481, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Inv. No"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(481, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 14)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Inv. Date"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(284, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(49, 16)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "TIN No"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(231, 19)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(38, 21)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Customer Name"
        '
        'dg
        '
        Me.dg.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.dg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dg.BackColor = System.Drawing.Color.OldLace
        Me.dg.BackgroundColor = System.Drawing.Color.Tan
        Me.dg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dg.CaptionBackColor = System.Drawing.Color.SaddleBrown
        Me.dg.CaptionForeColor = System.Drawing.Color.OldLace
        Me.dg.CaptionVisible = False
        Me.dg.DataMember = ""
        Me.dg.FlatMode = True
        Me.dg.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dg.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.dg.GridLineColor = System.Drawing.Color.Tan
        Me.dg.HeaderBackColor = System.Drawing.Color.Wheat
        Me.dg.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.dg.HeaderForeColor = System.Drawing.Color.SaddleBrown
        Me.dg.LinkColor = System.Drawing.Color.DarkSlateBlue
        Me.dg.Location = New System.Drawing.Point(12, 270)
        Me.dg.Name = "dg"
        Me.dg.ParentRowsBackColor = System.Drawing.Color.OldLace
        Me.dg.ParentRowsForeColor = System.Drawing.Color.DarkSlateGray
        Me.dg.ReadOnly = True
        Me.dg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dg.SelectionBackColor = System.Drawing.Color.SlateGray
        Me.dg.SelectionForeColor = System.Drawing.Color.White
        Me.dg.Size = New System.Drawing.Size(815, 185)
        Me.dg.TabIndex = 10
        Me.dg.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.SkyBlue
        Me.DataGridTableStyle1.DataGrid = Me.dg
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.dgcsSlno, Me.dgcsICode, Me.dgcsIName, Me.dgcsTRate, Me.dgcsIRate, Me.dgcsQty, Me.dgcsGValue, Me.dgcsCDisc, Me.dgcsNValue, Me.dgcsTaxAmt, Me.dgcsTotal, Me.dgcsGift, Me.dgcsbatchid, Me.dgcsedate, Me.DataGridTextBoxColumn1})
        Me.DataGridTableStyle1.GridLineColor = System.Drawing.Color.Black
        Me.DataGridTableStyle1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.DataGridTableStyle1.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "purch"
        Me.DataGridTableStyle1.ReadOnly = True
        Me.DataGridTableStyle1.RowHeaderWidth = 20
        '
        'dgcsSlno
        '
        Me.dgcsSlno.Format = ""
        Me.dgcsSlno.FormatInfo = Nothing
        Me.dgcsSlno.HeaderText = "Sl.No"
        Me.dgcsSlno.MappingName = "slno"
        Me.dgcsSlno.NullText = "0"
        Me.dgcsSlno.Width = 30
        '
        'dgcsICode
        '
        Me.dgcsICode.Format = ""
        Me.dgcsICode.FormatInfo = Nothing
        Me.dgcsICode.HeaderText = "ItemCode."
        Me.dgcsICode.MappingName = "ICode"
        Me.dgcsICode.NullText = ""
        Me.dgcsICode.Width = 70
        '
        'dgcsIName
        '
        Me.dgcsIName.Format = ""
        Me.dgcsIName.FormatInfo = Nothing
        Me.dgcsIName.HeaderText = "Item Description"
        Me.dgcsIName.MappingName = "IName"
        Me.dgcsIName.NullText = ""
        Me.dgcsIName.Width = 180
        '
        'dgcsTRate
        '
        Me.dgcsTRate.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsTRate.Format = ""
        Me.dgcsTRate.FormatInfo = Nothing
        Me.dgcsTRate.HeaderText = "Tax %"
        Me.dgcsTRate.MappingName = "TRate"
        Me.dgcsTRate.NullText = ""
        Me.dgcsTRate.Width = 50
        '
        'dgcsIRate
        '
        Me.dgcsIRate.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsIRate.Format = ""
        Me.dgcsIRate.FormatInfo = Nothing
        Me.dgcsIRate.HeaderText = "Item Rate."
        Me.dgcsIRate.MappingName = "IRate"
        Me.dgcsIRate.NullText = "00"
        Me.dgcsIRate.Width = 70
        '
        'dgcsQty
        '
        Me.dgcsQty.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsQty.Format = ""
        Me.dgcsQty.FormatInfo = Nothing
        Me.dgcsQty.HeaderText = "Qty  ."
        Me.dgcsQty.MappingName = "qty"
        Me.dgcsQty.NullText = "00"
        Me.dgcsQty.Width = 50
        '
        'dgcsGValue
        '
        Me.dgcsGValue.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsGValue.Format = ""
        Me.dgcsGValue.FormatInfo = Nothing
        Me.dgcsGValue.HeaderText = "Gross Val  ."
        Me.dgcsGValue.MappingName = "GValue"
        Me.dgcsGValue.NullText = "00"
        Me.dgcsGValue.Width = 70
        '
        'dgcsCDisc
        '
        Me.dgcsCDisc.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsCDisc.Format = ""
        Me.dgcsCDisc.FormatInfo = Nothing
        Me.dgcsCDisc.HeaderText = "Cash Disc ."
        Me.dgcsCDisc.MappingName = "CDisc"
        Me.dgcsCDisc.NullText = ""
        Me.dgcsCDisc.Width = 70
        '
        'dgcsNValue
        '
        Me.dgcsNValue.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsNValue.Format = ""
        Me.dgcsNValue.FormatInfo = Nothing
        Me.dgcsNValue.HeaderText = "Net Value ."
        Me.dgcsNValue.MappingName = "NValue"
        Me.dgcsNValue.NullText = ""
        Me.dgcsNValue.Width = 75
        '
        'dgcsTaxAmt
        '
        Me.dgcsTaxAmt.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsTaxAmt.Format = ""
        Me.dgcsTaxAmt.FormatInfo = Nothing
        Me.dgcsTaxAmt.HeaderText = "Tax Amt ."
        Me.dgcsTaxAmt.MappingName = "TaxAmt"
        Me.dgcsTaxAmt.NullText = ""
        Me.dgcsTaxAmt.Width = 60
        '
        'dgcsTotal
        '
        Me.dgcsTotal.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsTotal.Format = "#.00"
        Me.dgcsTotal.FormatInfo = Nothing
        Me.dgcsTotal.HeaderText = "Total   ."
        Me.dgcsTotal.MappingName = "Total"
        Me.dgcsTotal.Width = 75
        '
        'dgcsGift
        '
        Me.dgcsGift.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsGift.Format = ""
        Me.dgcsGift.FormatInfo = Nothing
        Me.dgcsGift.HeaderText = "Disc/Gift"
        Me.dgcsGift.MappingName = "gift"
        Me.dgcsGift.NullText = ""
        Me.dgcsGift.Width = 75
        '
        'dgcsbatchid
        '
        Me.dgcsbatchid.Format = ""
        Me.dgcsbatchid.FormatInfo = Nothing
        Me.dgcsbatchid.HeaderText = "Batch ID."
        Me.dgcsbatchid.MappingName = "batch"
        Me.dgcsbatchid.NullText = ""
        Me.dgcsbatchid.Width = 60
        '
        'dgcsedate
        '
        Me.dgcsedate.Format = "dd-MMM-yyyy"
        Me.dgcsedate.FormatInfo = Nothing
        Me.dgcsedate.HeaderText = "Exp:Date ."
        Me.dgcsedate.MappingName = "edate"
        Me.dgcsedate.Width = 75
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "IME"
        Me.DataGridTextBoxColumn1.MappingName = "idesc"
        Me.DataGridTextBoxColumn1.NullText = "-"
        Me.DataGridTextBoxColumn1.Width = 150
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 16)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Item Code"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Item Name"
        '
        'TxtIName
        '
        Me.TxtIName.BackColor = System.Drawing.Color.White
        Me.TxtIName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIName.ForeColor = System.Drawing.Color.Black
        Me.TxtIName.Location = New System.Drawing.Point(114, 141)
        Me.TxtIName.Name = "TxtIName"
        Me.TxtIName.Size = New System.Drawing.Size(343, 20)
        Me.TxtIName.TabIndex = 15
        Me.TxtIName.Text = "Item Name"
        Me.TxtIName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 240)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 16)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Tax Rate"
        '
        'TxtGross
        '
        Me.TxtGross.BackColor = System.Drawing.Color.White
        Me.TxtGross.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGross.Location = New System.Drawing.Point(288, 204)
        Me.TxtGross.Name = "TxtGross"
        Me.TxtGross.Size = New System.Drawing.Size(81, 21)
        Me.TxtGross.TabIndex = 23
        Me.TxtGross.Text = "00"
        Me.TxtGross.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(212, 210)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 19)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Gross Value"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(13, 209)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 16)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "Quantity"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(674, 145)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "Ex:Date"
        '
        'TxtSRate
        '
        Me.TxtSRate.ContentType = CtrlLib.TextType.TypeFloat
        Me.TxtSRate.FocusColor = System.Drawing.Color.Empty
        Me.TxtSRate.GetKeyPress = True
        Me.TxtSRate.Location = New System.Drawing.Point(557, 141)
        Me.TxtSRate.Name = "TxtSRate"
        Me.TxtSRate.NextControl = Me.BtnAdd
        Me.TxtSRate.Size = New System.Drawing.Size(97, 20)
        Me.TxtSRate.TabIndex = 5
        Me.TxtSRate.TextChangeMessage = Nothing
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(481, 144)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 14)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "Rate"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(743, 234)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 23)
        Me.Button2.TabIndex = 41
        Me.Button2.Text = "Clear"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(231, 112)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(38, 21)
        Me.Button1.TabIndex = 39
        Me.Button1.Text = "..."
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(564, 240)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(86, 15)
        Me.Label23.TabIndex = 32
        Me.Label23.Text = "Disc, Free"
        '
        'TxtTotAmt
        '
        Me.TxtTotAmt.BackColor = System.Drawing.Color.White
        Me.TxtTotAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotAmt.Location = New System.Drawing.Point(456, 235)
        Me.TxtTotAmt.Name = "TxtTotAmt"
        Me.TxtTotAmt.Size = New System.Drawing.Size(91, 21)
        Me.TxtTotAmt.TabIndex = 31
        Me.TxtTotAmt.Text = "00"
        Me.TxtTotAmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(388, 235)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 21)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "Total Amt"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtNet
        '
        Me.TxtNet.BackColor = System.Drawing.Color.White
        Me.TxtNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNet.Location = New System.Drawing.Point(628, 206)
        Me.TxtNet.Name = "TxtNet"
        Me.TxtNet.Size = New System.Drawing.Size(95, 19)
        Me.TxtNet.TabIndex = 27
        Me.TxtNet.Text = "00"
        Me.TxtNet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtTaxAmt
        '
        Me.TxtTaxAmt.BackColor = System.Drawing.Color.White
        Me.TxtTaxAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTaxAmt.Location = New System.Drawing.Point(288, 234)
        Me.TxtTaxAmt.Name = "TxtTaxAmt"
        Me.TxtTaxAmt.Size = New System.Drawing.Size(81, 21)
        Me.TxtTaxAmt.TabIndex = 29
        Me.TxtTaxAmt.Text = "00"
        Me.TxtTaxAmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(214, 236)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 21)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "Tax Amt"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(564, 210)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 16)
        Me.Label20.TabIndex = 26
        Me.Label20.Text = "Net Value"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(388, 210)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 18)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Cash Disc:"
        '
        'TxtPaid
        '
        Me.TxtPaid.ContentType = CtrlLib.TextType.TypeFloat
        Me.TxtPaid.FocusColor = System.Drawing.Color.Empty
        Me.TxtPaid.GetKeyPress = False
        Me.TxtPaid.Location = New System.Drawing.Point(320, 493)
        Me.TxtPaid.Name = "TxtPaid"
        Me.TxtPaid.NextControl = Nothing
        Me.TxtPaid.Size = New System.Drawing.Size(97, 20)
        Me.TxtPaid.TabIndex = 37
        Me.TxtPaid.TextChangeMessage = Nothing
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(251, 497)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(84, 17)
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "Amt Paid"
        '
        'TxtGTot
        '
        Me.TxtGTot.BackColor = System.Drawing.Color.White
        Me.TxtGTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGTot.Location = New System.Drawing.Point(733, 465)
        Me.TxtGTot.Name = "TxtGTot"
        Me.TxtGTot.Size = New System.Drawing.Size(94, 19)
        Me.TxtGTot.TabIndex = 35
        Me.TxtGTot.Text = "00"
        Me.TxtGTot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aa
        '
        Me.aa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aa.Location = New System.Drawing.Point(628, 468)
        Me.aa.Name = "aa"
        Me.aa.Size = New System.Drawing.Size(103, 16)
        Me.aa.TabIndex = 34
        Me.aa.Text = "Total Amt"
        '
        'TxtBal
        '
        Me.TxtBal.BackColor = System.Drawing.Color.White
        Me.TxtBal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBal.Location = New System.Drawing.Point(504, 493)
        Me.TxtBal.Name = "TxtBal"
        Me.TxtBal.Size = New System.Drawing.Size(91, 19)
        Me.TxtBal.TabIndex = 39
        Me.TxtBal.Text = "00"
        Me.TxtBal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(431, 497)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(116, 16)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = "Balance "
        '
        'BtnSave
        '
        Me.BtnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnSave.Location = New System.Drawing.Point(677, 491)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(74, 23)
        Me.BtnSave.TabIndex = 41
        Me.BtnSave.Text = "Save"
        Me.BtnSave.UseVisualStyleBackColor = False
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnClose.Location = New System.Drawing.Point(753, 491)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(74, 23)
        Me.BtnClose.TabIndex = 42
        Me.BtnClose.Text = "Close"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'PPv
        '
        Me.PPv.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PPv.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PPv.ClientSize = New System.Drawing.Size(400, 300)
        Me.PPv.Enabled = True
        Me.PPv.Icon = CType(resources.GetObject("PPv.Icon"), System.Drawing.Icon)
        Me.PPv.Name = "PPv"
        Me.PPv.Visible = False
        '
        'TxtLocn
        '
        Me.TxtLocn.BackColor = System.Drawing.Color.White
        Me.TxtLocn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLocn.Location = New System.Drawing.Point(736, 112)
        Me.TxtLocn.Name = "TxtLocn"
        Me.TxtLocn.Size = New System.Drawing.Size(87, 19)
        Me.TxtLocn.TabIndex = 45
        Me.TxtLocn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(674, 116)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 16)
        Me.Label17.TabIndex = 46
        Me.Label17.Text = "Location "
        '
        'CmbBatch
        '
        Me.CmbBatch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBatch.FormattingEnabled = True
        Me.CmbBatch.Location = New System.Drawing.Point(337, 112)
        Me.CmbBatch.Name = "CmbBatch"
        Me.CmbBatch.Size = New System.Drawing.Size(121, 21)
        Me.CmbBatch.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(286, 117)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "Batch"
        '
        'TxtStock
        '
        Me.TxtStock.BackColor = System.Drawing.Color.White
        Me.TxtStock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtStock.Location = New System.Drawing.Point(557, 114)
        Me.TxtStock.Name = "TxtStock"
        Me.TxtStock.Size = New System.Drawing.Size(97, 19)
        Me.TxtStock.TabIndex = 50
        Me.TxtStock.Text = "00"
        Me.TxtStock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(481, 117)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(74, 14)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "Stock"
        '
        'TxtEDate
        '
        Me.TxtEDate.BackColor = System.Drawing.Color.White
        Me.TxtEDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEDate.Location = New System.Drawing.Point(736, 141)
        Me.TxtEDate.Name = "TxtEDate"
        Me.TxtEDate.Size = New System.Drawing.Size(87, 19)
        Me.TxtEDate.TabIndex = 51
        Me.TxtEDate.Text = "00"
        Me.TxtEDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChkPrint
        '
        Me.ChkPrint.AutoSize = True
        Me.ChkPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkPrint.Location = New System.Drawing.Point(21, 493)
        Me.ChkPrint.Name = "ChkPrint"
        Me.ChkPrint.Size = New System.Drawing.Size(73, 17)
        Me.ChkPrint.TabIndex = 52
        Me.ChkPrint.Text = "Print Bill"
        Me.ChkPrint.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(601, 491)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(74, 23)
        Me.Button4.TabIndex = 53
        Me.Button4.Text = "New"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(11, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(812, 1)
        Me.Label11.TabIndex = 55
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(11, 263)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(812, 1)
        Me.Label25.TabIndex = 56
        '
        'TxtBillNo
        '
        Me.TxtBillNo.BackColor = System.Drawing.Color.White
        Me.TxtBillNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBillNo.Location = New System.Drawing.Point(557, 18)
        Me.TxtBillNo.Name = "TxtBillNo"
        Me.TxtBillNo.Size = New System.Drawing.Size(98, 19)
        Me.TxtBillNo.TabIndex = 57
        Me.TxtBillNo.Text = "00"
        Me.TxtBillNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(9, 77)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(95, 16)
        Me.Label27.TabIndex = 58
        Me.Label27.Text = "Address"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(481, 81)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 14)
        Me.Label30.TabIndex = 60
        Me.Label30.Text = "Phone"
        '
        'TxtIDesc
        '
        Me.TxtIDesc.ContentType = CtrlLib.TextType.TypeDigit
        Me.TxtIDesc.FocusColor = System.Drawing.Color.Empty
        Me.TxtIDesc.GetKeyPress = True
        Me.TxtIDesc.Location = New System.Drawing.Point(114, 169)
        Me.TxtIDesc.Name = "TxtIDesc"
        Me.TxtIDesc.NextControl = Me.TxtICode
        Me.TxtIDesc.Size = New System.Drawing.Size(343, 20)
        Me.TxtIDesc.TabIndex = 122
        Me.TxtIDesc.TextChangeMessage = Nothing
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 174)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 16)
        Me.Label7.TabIndex = 123
        Me.Label7.Text = "Discription"
        '
        'TxtSName
        '
        Me.TxtSName.ContentType = CtrlLib.TextType.TypeDigit
        Me.TxtSName.FocusColor = System.Drawing.Color.Empty
        Me.TxtSName.GetKeyPress = True
        Me.TxtSName.Location = New System.Drawing.Point(114, 46)
        Me.TxtSName.Name = "TxtSName"
        Me.TxtSName.NextControl = Me.TxtICode
        Me.TxtSName.Size = New System.Drawing.Size(343, 20)
        Me.TxtSName.TabIndex = 124
        Me.TxtSName.TextChangeMessage = Nothing
        '
        'TxtSAddr
        '
        Me.TxtSAddr.ContentType = CtrlLib.TextType.TypeDigit
        Me.TxtSAddr.FocusColor = System.Drawing.Color.Empty
        Me.TxtSAddr.GetKeyPress = True
        Me.TxtSAddr.Location = New System.Drawing.Point(114, 72)
        Me.TxtSAddr.Name = "TxtSAddr"
        Me.TxtSAddr.NextControl = Me.TxtICode
        Me.TxtSAddr.Size = New System.Drawing.Size(343, 20)
        Me.TxtSAddr.TabIndex = 125
        Me.TxtSAddr.TextChangeMessage = Nothing
        '
        'TxtSPhone
        '
        Me.TxtSPhone.ContentType = CtrlLib.TextType.TypeDigit
        Me.TxtSPhone.FocusColor = System.Drawing.Color.Empty
        Me.TxtSPhone.GetKeyPress = True
        Me.TxtSPhone.Location = New System.Drawing.Point(557, 77)
        Me.TxtSPhone.Name = "TxtSPhone"
        Me.TxtSPhone.NextControl = Me.TxtICode
        Me.TxtSPhone.Size = New System.Drawing.Size(98, 20)
        Me.TxtSPhone.TabIndex = 126
        Me.TxtSPhone.TextChangeMessage = Nothing
        '
        'TxtTinNo
        '
        Me.TxtTinNo.ContentType = CtrlLib.TextType.TypeDigit
        Me.TxtTinNo.FocusColor = System.Drawing.Color.Empty
        Me.TxtTinNo.GetKeyPress = True
        Me.TxtTinNo.Location = New System.Drawing.Point(334, 18)
        Me.TxtTinNo.Name = "TxtTinNo"
        Me.TxtTinNo.NextControl = Me.TxtICode
        Me.TxtTinNo.Size = New System.Drawing.Size(124, 20)
        Me.TxtTinNo.TabIndex = 127
        Me.TxtTinNo.TextChangeMessage = Nothing
        '
        'TxtPRate
        '
        Me.TxtPRate.BackColor = System.Drawing.Color.White
        Me.TxtPRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPRate.Location = New System.Drawing.Point(71, 9)
        Me.TxtPRate.Name = "TxtPRate"
        Me.TxtPRate.Size = New System.Drawing.Size(83, 19)
        Me.TxtPRate.TabIndex = 129
        Me.TxtPRate.Text = "00"
        Me.TxtPRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(4, 13)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(74, 14)
        Me.Label26.TabIndex = 128
        Me.Label26.Text = "Prev. Rate"
        '
        'TxtMRate
        '
        Me.TxtMRate.BackColor = System.Drawing.Color.White
        Me.TxtMRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMRate.Location = New System.Drawing.Point(71, 34)
        Me.TxtMRate.Name = "TxtMRate"
        Me.TxtMRate.Size = New System.Drawing.Size(82, 19)
        Me.TxtMRate.TabIndex = 131
        Me.TxtMRate.Text = "00"
        Me.TxtMRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(4, 37)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(62, 14)
        Me.Label29.TabIndex = 130
        Me.Label29.Text = "Min. Rate"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TxtPRate)
        Me.Panel1.Controls.Add(Me.TxtMRate)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Location = New System.Drawing.Point(665, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(162, 59)
        Me.Panel1.TabIndex = 132
        Me.Panel1.Visible = False
        '
        'TxtTaxP
        '
        Me.TxtTaxP.ContentType = CtrlLib.TextType.TypeFloat
        Me.TxtTaxP.FocusColor = System.Drawing.Color.Empty
        Me.TxtTaxP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTaxP.GetKeyPress = True
        Me.TxtTaxP.Location = New System.Drawing.Point(114, 231)
        Me.TxtTaxP.Name = "TxtTaxP"
        Me.TxtTaxP.NextControl = Me.TxtICode
        Me.TxtTaxP.Size = New System.Drawing.Size(89, 22)
        Me.TxtTaxP.TabIndex = 133
        Me.TxtTaxP.TextChangeMessage = "Enter only integer values"
        '
        'TxtTotQty
        '
        Me.TxtTotQty.BackColor = System.Drawing.Color.White
        Me.TxtTotQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotQty.Location = New System.Drawing.Point(79, 466)
        Me.TxtTotQty.Name = "TxtTotQty"
        Me.TxtTotQty.Size = New System.Drawing.Size(91, 19)
        Me.TxtTotQty.TabIndex = 139
        Me.TxtTotQty.Text = "00"
        Me.TxtTotQty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Khaki
        Me.Label18.Location = New System.Drawing.Point(17, 470)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(87, 16)
        Me.Label18.TabIndex = 138
        Me.Label18.Text = "Total Qty"
        '
        'TxtTaxTot
        '
        Me.TxtTaxTot.BackColor = System.Drawing.Color.White
        Me.TxtTaxTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTaxTot.Location = New System.Drawing.Point(504, 465)
        Me.TxtTaxTot.Name = "TxtTaxTot"
        Me.TxtTaxTot.Size = New System.Drawing.Size(91, 19)
        Me.TxtTaxTot.TabIndex = 137
        Me.TxtTaxTot.Text = "00"
        Me.TxtTaxTot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtBillAmt
        '
        Me.TxtBillAmt.BackColor = System.Drawing.Color.White
        Me.TxtBillAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBillAmt.Location = New System.Drawing.Point(320, 465)
        Me.TxtBillAmt.Name = "TxtBillAmt"
        Me.TxtBillAmt.Size = New System.Drawing.Size(97, 19)
        Me.TxtBillAmt.TabIndex = 135
        Me.TxtBillAmt.Text = "00"
        Me.TxtBillAmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Khaki
        Me.Label31.Location = New System.Drawing.Point(249, 469)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(87, 16)
        Me.Label31.TabIndex = 134
        Me.Label31.Text = "Bill Amount"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Khaki
        Me.Label32.Location = New System.Drawing.Point(430, 468)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(87, 16)
        Me.Label32.TabIndex = 136
        Me.Label32.Text = "Tax Amount"
        '
        'FrmSales
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(837, 522)
        Me.Controls.Add(Me.TxtTotQty)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TxtTaxTot)
        Me.Controls.Add(Me.TxtBillAmt)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.TxtTaxP)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TxtTinNo)
        Me.Controls.Add(Me.TxtSPhone)
        Me.Controls.Add(Me.TxtSAddr)
        Me.Controls.Add(Me.TxtSName)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtIDesc)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TxtBillNo)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.ChkPrint)
        Me.Controls.Add(Me.TxtGTot)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TxtEDate)
        Me.Controls.Add(Me.TxtPaid)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtBal)
        Me.Controls.Add(Me.TxtStock)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.CmbBatch)
        Me.Controls.Add(Me.TxtLocn)
        Me.Controls.Add(Me.TxtFree)
        Me.Controls.Add(Me.TxtQty)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TxtTotAmt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TxtTaxAmt)
        Me.Controls.Add(Me.TxtNet)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TxtDisc)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TxtSCode)
        Me.Controls.Add(Me.TxtGross)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DtpBDate)
        Me.Controls.Add(Me.dg)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtICode)
        Me.Controls.Add(Me.TxtIName)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TxtSRate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.aa)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label24)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmSales"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sales"
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
