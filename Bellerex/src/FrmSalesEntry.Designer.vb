<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSalesEntry
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSalesEntry))
        Me.PPv = New System.Windows.Forms.PrintPreviewDialog
        Me.dgcsedate = New System.Windows.Forms.DataGridTextBoxColumn
        Me.PDlg = New System.Windows.Forms.PrintDialog
        Me.PDoc = New System.Drawing.Printing.PrintDocument
        Me.dgcsbatchid = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsTaxAmt = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsNValue = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsGift = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsTotal = New System.Windows.Forms.DataGridTextBoxColumn
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TxtBillNo = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.ChkPrint = New System.Windows.Forms.CheckBox
        Me.TxtGTot = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.TxtEDate = New System.Windows.Forms.Label
        Me.TxtPaid = New CtrlLib.NumText
        Me.BtnAdd = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.TxtBal = New System.Windows.Forms.Label
        Me.TxtStock = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.CmbBatch = New System.Windows.Forms.ComboBox
        Me.TxtLocn = New System.Windows.Forms.Label
        Me.TxtFree = New CtrlLib.NumText
        Me.TxtQty = New CtrlLib.NumText
        Me.TxtDisc = New CtrlLib.NumText
        Me.TxtTotAmt = New System.Windows.Forms.Label
        Me.BtnClose = New System.Windows.Forms.Button
        Me.BtnSave = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.DtpBDate = New System.Windows.Forms.DateTimePicker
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
        Me.dgcsCName = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtICode = New CtrlLib.NumText
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.aa = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TxtTaxAmt = New System.Windows.Forms.Label
        Me.TxtNet = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TxtGross = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.TxtTaxP = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TxtIName = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TxtSRate = New CtrlLib.NumText
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TxtCName = New CtrlLib.NumText
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'dgcsedate
        '
        Me.dgcsedate.Format = "dd-MMM-yyyy"
        Me.dgcsedate.FormatInfo = Nothing
        Me.dgcsedate.HeaderText = "Exp:Date ."
        Me.dgcsedate.MappingName = "edate"
        Me.dgcsedate.Width = 75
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
        'dgcsTotal
        '
        Me.dgcsTotal.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsTotal.Format = "#.00"
        Me.dgcsTotal.FormatInfo = Nothing
        Me.dgcsTotal.HeaderText = "Total   ."
        Me.dgcsTotal.MappingName = "Total"
        Me.dgcsTotal.Width = 75
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.S1
        Me.PictureBox1.Location = New System.Drawing.Point(709, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(115, 29)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 183
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'TxtBillNo
        '
        Me.TxtBillNo.BackColor = System.Drawing.Color.White
        Me.TxtBillNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBillNo.Location = New System.Drawing.Point(66, 24)
        Me.TxtBillNo.Name = "TxtBillNo"
        Me.TxtBillNo.Size = New System.Drawing.Size(97, 19)
        Me.TxtBillNo.TabIndex = 178
        Me.TxtBillNo.Text = "00"
        Me.TxtBillNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(12, 202)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(812, 1)
        Me.Label25.TabIndex = 177
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(12, 61)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(812, 1)
        Me.Label11.TabIndex = 176
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(602, 413)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(74, 23)
        Me.Button4.TabIndex = 175
        Me.Button4.Text = "New"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'ChkPrint
        '
        Me.ChkPrint.AutoSize = True
        Me.ChkPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkPrint.Location = New System.Drawing.Point(14, 420)
        Me.ChkPrint.Name = "ChkPrint"
        Me.ChkPrint.Size = New System.Drawing.Size(73, 17)
        Me.ChkPrint.TabIndex = 174
        Me.ChkPrint.Text = "Print Bill"
        Me.ChkPrint.UseVisualStyleBackColor = True
        '
        'TxtGTot
        '
        Me.TxtGTot.BackColor = System.Drawing.Color.White
        Me.TxtGTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGTot.Location = New System.Drawing.Point(161, 418)
        Me.TxtGTot.Name = "TxtGTot"
        Me.TxtGTot.Size = New System.Drawing.Size(94, 19)
        Me.TxtGTot.TabIndex = 155
        Me.TxtGTot.Text = "00"
        Me.TxtGTot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(734, 171)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 23)
        Me.Button2.TabIndex = 164
        Me.Button2.Text = "Clear"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TxtEDate
        '
        Me.TxtEDate.BackColor = System.Drawing.Color.White
        Me.TxtEDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEDate.Location = New System.Drawing.Point(737, 102)
        Me.TxtEDate.Name = "TxtEDate"
        Me.TxtEDate.Size = New System.Drawing.Size(87, 19)
        Me.TxtEDate.TabIndex = 173
        Me.TxtEDate.Text = "00"
        Me.TxtEDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtPaid
        '
        Me.TxtPaid.ContentType = CtrlLib.TextType.numeric
        Me.TxtPaid.FocusColor = System.Drawing.Color.Empty
        Me.TxtPaid.GetKeyPress = False
        Me.TxtPaid.Location = New System.Drawing.Point(321, 418)
        Me.TxtPaid.Name = "TxtPaid"
        Me.TxtPaid.NextControl = Nothing
        Me.TxtPaid.Size = New System.Drawing.Size(97, 20)
        Me.TxtPaid.TabIndex = 158
        Me.TxtPaid.TextChangeMessage = Nothing
        '
        'BtnAdd
        '
        Me.BtnAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAdd.Location = New System.Drawing.Point(734, 144)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(90, 23)
        Me.BtnAdd.TabIndex = 162
        Me.BtnAdd.Text = "Add"
        Me.BtnAdd.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(675, 106)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 169
        Me.Label10.Text = "Ex:Date"
        '
        'TxtBal
        '
        Me.TxtBal.BackColor = System.Drawing.Color.White
        Me.TxtBal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBal.Location = New System.Drawing.Point(490, 417)
        Me.TxtBal.Name = "TxtBal"
        Me.TxtBal.Size = New System.Drawing.Size(91, 19)
        Me.TxtBal.TabIndex = 161
        Me.TxtBal.Text = "00"
        Me.TxtBal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtStock
        '
        Me.TxtStock.BackColor = System.Drawing.Color.White
        Me.TxtStock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtStock.Location = New System.Drawing.Point(539, 75)
        Me.TxtStock.Name = "TxtStock"
        Me.TxtStock.Size = New System.Drawing.Size(100, 19)
        Me.TxtStock.TabIndex = 172
        Me.TxtStock.Text = "00"
        Me.TxtStock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(493, 78)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 16)
        Me.Label21.TabIndex = 171
        Me.Label21.Text = "Stock"
        '
        'CmbBatch
        '
        Me.CmbBatch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBatch.FormattingEnabled = True
        Me.CmbBatch.Location = New System.Drawing.Point(326, 73)
        Me.CmbBatch.Name = "CmbBatch"
        Me.CmbBatch.Size = New System.Drawing.Size(138, 21)
        Me.CmbBatch.TabIndex = 127
        '
        'TxtLocn
        '
        Me.TxtLocn.BackColor = System.Drawing.Color.White
        Me.TxtLocn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLocn.Location = New System.Drawing.Point(737, 73)
        Me.TxtLocn.Name = "TxtLocn"
        Me.TxtLocn.Size = New System.Drawing.Size(87, 19)
        Me.TxtLocn.TabIndex = 167
        Me.TxtLocn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtFree
        '
        Me.TxtFree.ContentType = CtrlLib.TextType.numeric
        Me.TxtFree.FocusColor = System.Drawing.Color.Empty
        Me.TxtFree.GetKeyPress = True
        Me.TxtFree.Location = New System.Drawing.Point(610, 172)
        Me.TxtFree.Name = "TxtFree"
        Me.TxtFree.NextControl = Me.BtnAdd
        Me.TxtFree.Size = New System.Drawing.Size(95, 20)
        Me.TxtFree.TabIndex = 153
        Me.TxtFree.TextChangeMessage = Nothing
        '
        'TxtQty
        '
        Me.TxtQty.ContentType = CtrlLib.TextType.numeric
        Me.TxtQty.FocusColor = System.Drawing.Color.Empty
        Me.TxtQty.GetKeyPress = True
        Me.TxtQty.Location = New System.Drawing.Point(72, 146)
        Me.TxtQty.Name = "TxtQty"
        Me.TxtQty.NextControl = Me.TxtDisc
        Me.TxtQty.Size = New System.Drawing.Size(89, 20)
        Me.TxtQty.TabIndex = 156
        Me.TxtQty.TextChangeMessage = Nothing
        '
        'TxtDisc
        '
        Me.TxtDisc.ContentType = CtrlLib.TextType.numeric
        Me.TxtDisc.FocusColor = System.Drawing.Color.Empty
        Me.TxtDisc.GetKeyPress = True
        Me.TxtDisc.Location = New System.Drawing.Point(433, 146)
        Me.TxtDisc.Name = "TxtDisc"
        Me.TxtDisc.NextControl = Me.TxtFree
        Me.TxtDisc.Size = New System.Drawing.Size(92, 20)
        Me.TxtDisc.TabIndex = 142
        Me.TxtDisc.TextChangeMessage = Nothing
        '
        'TxtTotAmt
        '
        Me.TxtTotAmt.BackColor = System.Drawing.Color.White
        Me.TxtTotAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotAmt.Location = New System.Drawing.Point(434, 172)
        Me.TxtTotAmt.Name = "TxtTotAmt"
        Me.TxtTotAmt.Size = New System.Drawing.Size(91, 21)
        Me.TxtTotAmt.TabIndex = 150
        Me.TxtTotAmt.Text = "00"
        Me.TxtTotAmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnClose.Location = New System.Drawing.Point(754, 413)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(74, 23)
        Me.BtnClose.TabIndex = 165
        Me.BtnClose.Text = "Close"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'BtnSave
        '
        Me.BtnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnSave.Location = New System.Drawing.Point(678, 413)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(74, 23)
        Me.BtnSave.TabIndex = 163
        Me.BtnSave.Text = "Save"
        Me.BtnSave.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 122
        Me.Label1.Text = "Inv. No"
        '
        'DtpBDate
        '
        Me.DtpBDate.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpBDate.CustomFormat = "dd-MMM-yyyy"
        Me.DtpBDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpBDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpBDate.Location = New System.Drawing.Point(240, 22)
        Me.DtpBDate.Name = "DtpBDate"
        Me.DtpBDate.Size = New System.Drawing.Size(108, 21)
        Me.DtpBDate.TabIndex = 124
        Me.DtpBDate.Value = New Date(2001, 1, 1, 0, 50, 41, 861)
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
        Me.dg.Location = New System.Drawing.Point(13, 210)
        Me.dg.Name = "dg"
        Me.dg.ParentRowsBackColor = System.Drawing.Color.OldLace
        Me.dg.ParentRowsForeColor = System.Drawing.Color.DarkSlateGray
        Me.dg.ReadOnly = True
        Me.dg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dg.SelectionBackColor = System.Drawing.Color.SlateGray
        Me.dg.SelectionForeColor = System.Drawing.Color.White
        Me.dg.Size = New System.Drawing.Size(811, 191)
        Me.dg.TabIndex = 131
        Me.dg.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.SkyBlue
        Me.DataGridTableStyle1.DataGrid = Me.dg
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.dgcsSlno, Me.dgcsICode, Me.dgcsIName, Me.dgcsTRate, Me.dgcsIRate, Me.dgcsQty, Me.dgcsGValue, Me.dgcsCDisc, Me.dgcsNValue, Me.dgcsTaxAmt, Me.dgcsTotal, Me.dgcsGift, Me.dgcsbatchid, Me.dgcsedate, Me.dgcsCName})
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
        'dgcsCName
        '
        Me.dgcsCName.Format = ""
        Me.dgcsCName.FormatInfo = Nothing
        Me.dgcsCName.HeaderText = "Customer Details"
        Me.dgcsCName.MappingName = "cname"
        Me.dgcsCName.NullText = ""
        Me.dgcsCName.Width = 150
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(174, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 126
        Me.Label2.Text = "Inv. Date"
        '
        'TxtICode
        '
        Me.TxtICode.ContentType = CtrlLib.TextType.text
        Me.TxtICode.FocusColor = System.Drawing.Color.Empty
        Me.TxtICode.GetKeyPress = True
        Me.TxtICode.Location = New System.Drawing.Point(104, 74)
        Me.TxtICode.Name = "TxtICode"
        Me.TxtICode.NextControl = Nothing
        Me.TxtICode.Size = New System.Drawing.Size(113, 20)
        Me.TxtICode.TabIndex = 125
        Me.TxtICode.TextChangeMessage = Nothing
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(675, 77)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 16)
        Me.Label17.TabIndex = 168
        Me.Label17.Text = "Location "
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(275, 78)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 170
        Me.Label12.Text = "Batch"
        '
        'aa
        '
        Me.aa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aa.Location = New System.Drawing.Point(98, 421)
        Me.aa.Name = "aa"
        Me.aa.Size = New System.Drawing.Size(103, 16)
        Me.aa.TabIndex = 154
        Me.aa.Text = "Total Amt"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(433, 421)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(116, 16)
        Me.Label28.TabIndex = 159
        Me.Label28.Text = "Balance "
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(264, 421)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(84, 17)
        Me.Label24.TabIndex = 157
        Me.Label24.Text = "Amt Paid"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(546, 177)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(86, 15)
        Me.Label23.TabIndex = 152
        Me.Label23.Text = "Disc, Free"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(366, 172)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 21)
        Me.Label22.TabIndex = 148
        Me.Label22.Text = "Total Amt"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(188, 173)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 21)
        Me.Label19.TabIndex = 145
        Me.Label19.Text = "Tax Amt"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtTaxAmt
        '
        Me.TxtTaxAmt.BackColor = System.Drawing.Color.White
        Me.TxtTaxAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTaxAmt.Location = New System.Drawing.Point(262, 171)
        Me.TxtTaxAmt.Name = "TxtTaxAmt"
        Me.TxtTaxAmt.Size = New System.Drawing.Size(81, 21)
        Me.TxtTaxAmt.TabIndex = 146
        Me.TxtTaxAmt.Text = "00"
        Me.TxtTaxAmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtNet
        '
        Me.TxtNet.BackColor = System.Drawing.Color.White
        Me.TxtNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNet.Location = New System.Drawing.Point(610, 147)
        Me.TxtNet.Name = "TxtNet"
        Me.TxtNet.Size = New System.Drawing.Size(95, 19)
        Me.TxtNet.TabIndex = 144
        Me.TxtNet.Text = "00"
        Me.TxtNet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(546, 150)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 16)
        Me.Label20.TabIndex = 143
        Me.Label20.Text = "Net Value"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(366, 148)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 18)
        Me.Label16.TabIndex = 141
        Me.Label16.Text = "Cash Disc:"
        '
        'TxtGross
        '
        Me.TxtGross.BackColor = System.Drawing.Color.White
        Me.TxtGross.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGross.Location = New System.Drawing.Point(262, 145)
        Me.TxtGross.Name = "TxtGross"
        Me.TxtGross.Size = New System.Drawing.Size(81, 21)
        Me.TxtGross.TabIndex = 140
        Me.TxtGross.Text = "00"
        Me.TxtGross.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(220, 73)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(38, 21)
        Me.Button1.TabIndex = 160
        Me.Button1.Text = "..."
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(14, 150)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 16)
        Me.Label15.TabIndex = 138
        Me.Label15.Text = "Quantity"
        '
        'TxtTaxP
        '
        Me.TxtTaxP.BackColor = System.Drawing.Color.White
        Me.TxtTaxP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTaxP.Location = New System.Drawing.Point(72, 171)
        Me.TxtTaxP.Name = "TxtTaxP"
        Me.TxtTaxP.Size = New System.Drawing.Size(89, 19)
        Me.TxtTaxP.TabIndex = 137
        Me.TxtTaxP.Text = "00"
        Me.TxtTaxP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(14, 177)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 16)
        Me.Label9.TabIndex = 136
        Me.Label9.Text = "Tax Rate"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 16)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "Item Code"
        '
        'TxtIName
        '
        Me.TxtIName.BackColor = System.Drawing.Color.White
        Me.TxtIName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIName.ForeColor = System.Drawing.Color.Black
        Me.TxtIName.Location = New System.Drawing.Point(104, 102)
        Me.TxtIName.Name = "TxtIName"
        Me.TxtIName.Size = New System.Drawing.Size(360, 20)
        Me.TxtIName.TabIndex = 135
        Me.TxtIName.Text = "Item Name"
        Me.TxtIName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 16)
        Me.Label6.TabIndex = 134
        Me.Label6.Text = "Item Name"
        '
        'TxtSRate
        '
        Me.TxtSRate.ContentType = CtrlLib.TextType.numeric
        Me.TxtSRate.FocusColor = System.Drawing.Color.Empty
        Me.TxtSRate.GetKeyPress = True
        Me.TxtSRate.Location = New System.Drawing.Point(539, 102)
        Me.TxtSRate.Name = "TxtSRate"
        Me.TxtSRate.NextControl = Me.BtnAdd
        Me.TxtSRate.Size = New System.Drawing.Size(100, 20)
        Me.TxtSRate.TabIndex = 129
        Me.TxtSRate.TextChangeMessage = Nothing
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(493, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 17)
        Me.Label8.TabIndex = 166
        Me.Label8.Text = "Rate"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(188, 149)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 19)
        Me.Label13.TabIndex = 139
        Me.Label13.Text = "Gross Value"
        '
        'TxtCName
        '
        Me.TxtCName.ContentType = CtrlLib.TextType.text
        Me.TxtCName.FocusColor = System.Drawing.Color.Empty
        Me.TxtCName.GetKeyPress = True
        Me.TxtCName.Location = New System.Drawing.Point(462, 24)
        Me.TxtCName.Name = "TxtCName"
        Me.TxtCName.NextControl = Me.BtnAdd
        Me.TxtCName.Size = New System.Drawing.Size(241, 20)
        Me.TxtCName.TabIndex = 184
        Me.TxtCName.TextChangeMessage = Nothing
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(366, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 17)
        Me.Label3.TabIndex = 185
        Me.Label3.Text = "Customer Name"
        '
        'FrmSalesEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(844, 455)
        Me.Controls.Add(Me.TxtCName)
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
        Me.Controls.Add(Me.TxtTotAmt)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.TxtDisc)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DtpBDate)
        Me.Controls.Add(Me.dg)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtICode)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.aa)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TxtTaxAmt)
        Me.Controls.Add(Me.TxtNet)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TxtGross)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TxtTaxP)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtIName)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtSRate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmSalesEntry"
        Me.Text = "Sales Entry"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PPv As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents dgcsedate As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents PDlg As System.Windows.Forms.PrintDialog
    Friend WithEvents PDoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents dgcsbatchid As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsTaxAmt As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsNValue As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsGift As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsTotal As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtBillNo As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ChkPrint As System.Windows.Forms.CheckBox
    Friend WithEvents TxtGTot As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TxtEDate As System.Windows.Forms.Label
    Friend WithEvents TxtPaid As CtrlLib.NumText
    Friend WithEvents BtnAdd As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtBal As System.Windows.Forms.Label
    Friend WithEvents TxtStock As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CmbBatch As System.Windows.Forms.ComboBox
    Friend WithEvents TxtLocn As System.Windows.Forms.Label
    Friend WithEvents TxtFree As CtrlLib.NumText
    Friend WithEvents TxtQty As CtrlLib.NumText
    Friend WithEvents TxtDisc As CtrlLib.NumText
    Friend WithEvents TxtTotAmt As System.Windows.Forms.Label
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DtpBDate As System.Windows.Forms.DateTimePicker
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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtICode As CtrlLib.NumText
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents aa As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TxtTaxAmt As System.Windows.Forms.Label
    Friend WithEvents TxtNet As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TxtGross As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TxtTaxP As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtIName As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtSRate As CtrlLib.NumText
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtCName As CtrlLib.NumText
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dgcsCName As System.Windows.Forms.DataGridTextBoxColumn
End Class
