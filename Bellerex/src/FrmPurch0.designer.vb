Partial Class FrmPurch0
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPurch0))
        Me.TxtICode = New CtrlLib.NumText
        Me.TxtBatch = New System.Windows.Forms.ComboBox
        Me.TxtIRate = New CtrlLib.NumText
        Me.TxtQty = New CtrlLib.NumText
        Me.TxtDisc = New CtrlLib.NumText
        Me.TxtFree = New CtrlLib.NumText
        Me.BtnAdd = New System.Windows.Forms.Button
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
        Me.dgcsmrp = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsedate = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsMRate = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TxtIName = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TxtGross = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TxtTaxP = New CtrlLib.NumText
        Me.TxtSlno = New CtrlLib.NumText
        Me.Label12 = New System.Windows.Forms.Label
        Me.DtpEDate = New System.Windows.Forms.DateTimePicker
        Me.Label10 = New System.Windows.Forms.Label
        Me.TxtSRate = New CtrlLib.NumText
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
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
        Me.BtnSave = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.TxtGTot = New System.Windows.Forms.Label
        Me.aa = New System.Windows.Forms.Label
        Me.TxtBal = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.PPv = New System.Windows.Forms.PrintPreviewDialog
        Me.PDoc = New System.Drawing.Printing.PrintDocument
        Me.PDlg = New System.Windows.Forms.PrintDialog
        Me.BtnNew = New System.Windows.Forms.Button
        Me.BtnLoad = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.TxtTinNo = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TxtSName = New System.Windows.Forms.Label
        Me.TxtSCode = New CtrlLib.NumText
        Me.TxtBillNo = New CtrlLib.NumText
        Me.DtpBDate = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.PurchaseEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TxtBillAmt = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TxtTaxTot = New System.Windows.Forms.Label
        Me.TxtTotQty = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'TxtICode
        Me.TxtICode.ContentType = CtrlLib.TextType.UpperCase
        Me.TxtICode.FocusColor = System.Drawing.Color.Empty
        Me.TxtICode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtICode.GetKeyPress = True
        Me.TxtICode.Location = New System.Drawing.Point(77, 35)
        Me.TxtICode.Name = "TxtICode"
        Me.TxtICode.NextControl = Me.TxtBatch
        Me.TxtICode.Size = New System.Drawing.Size(94, 22)
        Me.TxtICode.TabIndex = 3
        Me.TxtICode.TextChangeMessage = Nothing
        'TxtBatch
        Me.TxtBatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBatch.Location = New System.Drawing.Point(78, 64)
        Me.TxtBatch.Name = "TxtBatch"
        Me.TxtBatch.Size = New System.Drawing.Size(93, 24)
        Me.TxtBatch.TabIndex = 4
        'TxtIRate
        Me.TxtIRate.ContentType = CtrlLib.TextType.TwoDigitFloat
        Me.TxtIRate.FocusColor = System.Drawing.Color.Empty
        Me.TxtIRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIRate.GetKeyPress = True
        Me.TxtIRate.Location = New System.Drawing.Point(689, 34)
        Me.TxtIRate.Name = "TxtIRate"
        Me.TxtIRate.NextControl = Me.TxtTaxP
        Me.TxtIRate.Size = New System.Drawing.Size(99, 22)
        Me.TxtIRate.TabIndex = 7
        Me.TxtIRate.TextChangeMessage = Nothing
        'TxtQty
        Me.TxtQty.ContentType = CtrlLib.TextType.TwoDigitFloat
        Me.TxtQty.FocusColor = System.Drawing.Color.Empty
        Me.TxtQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQty.GetKeyPress = True
        Me.TxtQty.Location = New System.Drawing.Point(533, 36)
        Me.TxtQty.Name = "TxtQty"
        Me.TxtQty.NextControl = Me.TxtIRate
        Me.TxtQty.Size = New System.Drawing.Size(76, 22)
        Me.TxtQty.TabIndex = 6
        Me.TxtQty.TextChangeMessage = Nothing
        'TxtDisc
        Me.TxtDisc.ContentType = CtrlLib.TextType.TwoDigitFloat
        Me.TxtDisc.FocusColor = System.Drawing.Color.Empty
        Me.TxtDisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDisc.GetKeyPress = True
        Me.TxtDisc.Location = New System.Drawing.Point(533, 64)
        Me.TxtDisc.Name = "TxtDisc"
        Me.TxtDisc.NextControl = Me.TxtFree
        Me.TxtDisc.Size = New System.Drawing.Size(76, 22)
        Me.TxtDisc.TabIndex = 9
        Me.TxtDisc.TextChangeMessage = Nothing
        'TxtFree
        Me.TxtFree.ContentType = CtrlLib.TextType.TwoDigitFloat
        Me.TxtFree.FocusColor = System.Drawing.Color.Empty
        Me.TxtFree.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFree.GetKeyPress = True
        Me.TxtFree.Location = New System.Drawing.Point(688, 63)
        Me.TxtFree.Name = "TxtFree"
        Me.TxtFree.NextControl = Me.BtnAdd
        Me.TxtFree.Size = New System.Drawing.Size(99, 22)
        Me.TxtFree.TabIndex = 10
        Me.TxtFree.TextChangeMessage = Nothing
        'BtnAdd
        Me.BtnAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BtnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAdd.Location = New System.Drawing.Point(797, 63)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(73, 23)
        Me.BtnAdd.TabIndex = 11
        Me.BtnAdd.Text = "Add"
        Me.BtnAdd.UseVisualStyleBackColor = False
        'dg
        Me.dg.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.dg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dg.BackColor = System.Drawing.Color.OldLace
        Me.dg.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.dg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        Me.dg.Location = New System.Drawing.Point(12, 227)
        Me.dg.Name = "dg"
        Me.dg.ParentRowsBackColor = System.Drawing.Color.OldLace
        Me.dg.ParentRowsForeColor = System.Drawing.Color.DarkSlateGray
        Me.dg.ReadOnly = True
        Me.dg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dg.SelectionBackColor = System.Drawing.Color.SlateGray
        Me.dg.SelectionForeColor = System.Drawing.Color.White
        Me.dg.Size = New System.Drawing.Size(865, 222)
        Me.dg.TabIndex = 10
        Me.dg.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.dg.TabStop = False
        'DataGridTableStyle1
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.SkyBlue
        Me.DataGridTableStyle1.DataGrid = Me.dg
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.dgcsSlno, Me.dgcsICode, Me.dgcsIName, Me.dgcsTRate, Me.dgcsIRate, Me.dgcsQty, Me.dgcsGValue, Me.dgcsCDisc, Me.dgcsNValue, Me.dgcsTaxAmt, Me.dgcsTotal, Me.dgcsGift, Me.dgcsbatchid, Me.dgcsmrp, Me.dgcsedate, Me.dgcsMRate})
        Me.DataGridTableStyle1.GridLineColor = System.Drawing.Color.SkyBlue
        Me.DataGridTableStyle1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.DataGridTableStyle1.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "purch"
        Me.DataGridTableStyle1.ReadOnly = True
        Me.DataGridTableStyle1.RowHeaderWidth = 20
        'dgcsSlno
        Me.dgcsSlno.Format = ""
        Me.dgcsSlno.FormatInfo = Nothing
        Me.dgcsSlno.HeaderText = "Sl.No"
        Me.dgcsSlno.MappingName = "slno"
        Me.dgcsSlno.NullText = "0"
        Me.dgcsSlno.Width = 40
        'dgcsICode
        Me.dgcsICode.Format = ""
        Me.dgcsICode.FormatInfo = Nothing
        Me.dgcsICode.HeaderText = "Item Code ."
        Me.dgcsICode.MappingName = "ICode"
        Me.dgcsICode.NullText = ""
        Me.dgcsICode.Width = 65
        'dgcsIName
        Me.dgcsIName.Format = ""
        Me.dgcsIName.FormatInfo = Nothing
        Me.dgcsIName.HeaderText = "Item Description"
        Me.dgcsIName.MappingName = "IName"
        Me.dgcsIName.NullText = ""
        Me.dgcsIName.Width = 180
        'dgcsTRate
        Me.dgcsTRate.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsTRate.Format = ""
        Me.dgcsTRate.FormatInfo = Nothing
        Me.dgcsTRate.HeaderText = "Tax %"
        Me.dgcsTRate.MappingName = "TRate"
        Me.dgcsTRate.NullText = ""
        Me.dgcsTRate.Width = 40
        'dgcsIRate
        Me.dgcsIRate.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsIRate.Format = ""
        Me.dgcsIRate.FormatInfo = Nothing
        Me.dgcsIRate.HeaderText = "Item Rate  ."
        Me.dgcsIRate.MappingName = "IRate"
        Me.dgcsIRate.NullText = "00"
        Me.dgcsIRate.Width = 70
        'dgcsQty
        Me.dgcsQty.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsQty.Format = ""
        Me.dgcsQty.FormatInfo = Nothing
        Me.dgcsQty.HeaderText = "Qty  ."
        Me.dgcsQty.MappingName = "qty"
        Me.dgcsQty.NullText = "00"
        Me.dgcsQty.Width = 50
        'dgcsGValue
        Me.dgcsGValue.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsGValue.Format = ""
        Me.dgcsGValue.FormatInfo = Nothing
        Me.dgcsGValue.HeaderText = "Gross Val  ."
        Me.dgcsGValue.MappingName = "GValue"
        Me.dgcsGValue.NullText = "00"
        Me.dgcsGValue.Width = 70
        'dgcsCDisc
        Me.dgcsCDisc.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsCDisc.Format = ""
        Me.dgcsCDisc.FormatInfo = Nothing
        Me.dgcsCDisc.HeaderText = "Cash Disc ."
        Me.dgcsCDisc.MappingName = "CDisc"
        Me.dgcsCDisc.NullText = ""
        Me.dgcsCDisc.Width = 70
        'dgcsNValue
        Me.dgcsNValue.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsNValue.Format = ""
        Me.dgcsNValue.FormatInfo = Nothing
        Me.dgcsNValue.HeaderText = "Net Value ."
        Me.dgcsNValue.MappingName = "NValue"
        Me.dgcsNValue.NullText = ""
        Me.dgcsNValue.Width = 75
        'dgcsTaxAmt
        Me.dgcsTaxAmt.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsTaxAmt.Format = ""
        Me.dgcsTaxAmt.FormatInfo = Nothing
        Me.dgcsTaxAmt.HeaderText = "Tax Amt ."
        Me.dgcsTaxAmt.MappingName = "TaxAmt"
        Me.dgcsTaxAmt.Width = 60
        'dgcsTotal
        Me.dgcsTotal.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsTotal.Format = "#.00"
        Me.dgcsTotal.FormatInfo = Nothing
        Me.dgcsTotal.HeaderText = ">Total   ."
        Me.dgcsTotal.MappingName = "Total"
        Me.dgcsTotal.Width = 75
        'dgcsGift
        Me.dgcsGift.Format = ""
        Me.dgcsGift.FormatInfo = Nothing
        Me.dgcsGift.HeaderText = "Disc Or Gift"
        Me.dgcsGift.MappingName = "gift"
        Me.dgcsGift.Width = 75
        'dgcsbatchid
        Me.dgcsbatchid.Format = ""
        Me.dgcsbatchid.FormatInfo = Nothing
        Me.dgcsbatchid.HeaderText = "Batch ID  ."
        Me.dgcsbatchid.MappingName = "batch"
        Me.dgcsbatchid.NullText = ""
        Me.dgcsbatchid.Width = 75
        'dgcsmrp
        Me.dgcsmrp.Format = ""
        Me.dgcsmrp.FormatInfo = Nothing
        Me.dgcsmrp.HeaderText = "MRP  ."
        Me.dgcsmrp.MappingName = "mrp"
        Me.dgcsmrp.Width = 60
        'dgcsedate
        Me.dgcsedate.Format = "dd-MMM-yyyy"
        Me.dgcsedate.FormatInfo = Nothing
        Me.dgcsedate.HeaderText = "Exp:Date ."
        Me.dgcsedate.MappingName = "edate"
        Me.dgcsedate.Width = 75
        'dgcsMRate
        Me.dgcsMRate.Format = ""
        Me.dgcsMRate.FormatInfo = Nothing
        Me.dgcsMRate.HeaderText = "Margin Rate"
        Me.dgcsMRate.MappingName = "mrate"
        Me.dgcsMRate.Width = 75
        'Label5
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Khaki
        Me.Label5.Location = New System.Drawing.Point(7, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 16)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Item Code"
        'Label6
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Khaki
        Me.Label6.Location = New System.Drawing.Point(245, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 19)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Item Name"
        'TxtIName
        Me.TxtIName.BackColor = System.Drawing.Color.White
        Me.TxtIName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIName.ForeColor = System.Drawing.Color.Black
        Me.TxtIName.Location = New System.Drawing.Point(338, 6)
        Me.TxtIName.Name = "TxtIName"
        Me.TxtIName.Size = New System.Drawing.Size(271, 20)
        Me.TxtIName.TabIndex = 15
        Me.TxtIName.Text = "Item Name"
        Me.TxtIName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label9
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Khaki
        Me.Label9.Location = New System.Drawing.Point(245, 99)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 16)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Tax(%)"
        'Label11
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Khaki
        Me.Label11.Location = New System.Drawing.Point(623, 41)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(118, 16)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Item Rate"
        'TxtGross
        Me.TxtGross.BackColor = System.Drawing.Color.White
        Me.TxtGross.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGross.Location = New System.Drawing.Point(338, 66)
        Me.TxtGross.Name = "TxtGross"
        Me.TxtGross.Size = New System.Drawing.Size(99, 22)
        Me.TxtGross.TabIndex = 23
        Me.TxtGross.Text = "00"
        Me.TxtGross.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label13
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Khaki
        Me.Label13.Location = New System.Drawing.Point(245, 69)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 15)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Gross Value"
        'Label15
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Khaki
        Me.Label15.Location = New System.Drawing.Point(468, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 16)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "Quantity"
        'Panel2
        Me.Panel2.BackColor = System.Drawing.Color.IndianRed
        Me.Panel2.Controls.Add(Me.TxtTaxP)
        Me.Panel2.Controls.Add(Me.TxtBatch)
        Me.Panel2.Controls.Add(Me.TxtSlno)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.DtpEDate)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.TxtSRate)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.BtnAdd)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.TxtQty)
        Me.Panel2.Controls.Add(Me.TxtIRate)
        Me.Panel2.Controls.Add(Me.TxtFree)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.TxtTotAmt)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.TxtNet)
        Me.Panel2.Controls.Add(Me.TxtTaxAmt)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.TxtDisc)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.TxtIName)
        Me.Panel2.Controls.Add(Me.TxtGross)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.TxtICode)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Enabled = False
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(8, 93)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(880, 127)
        Me.Panel2.TabIndex = 24
        'TxtTaxP
        Me.TxtTaxP.ContentType = CtrlLib.TextType.TwoDigitFloat
        Me.TxtTaxP.FocusColor = System.Drawing.Color.Empty
        Me.TxtTaxP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTaxP.GetKeyPress = True
        Me.TxtTaxP.Location = New System.Drawing.Point(338, 94)
        Me.TxtTaxP.Name = "TxtTaxP"
        Me.TxtTaxP.NextControl = Me.BtnAdd
        Me.TxtTaxP.Size = New System.Drawing.Size(99, 22)
        Me.TxtTaxP.TabIndex = 8
        Me.TxtTaxP.TextChangeMessage = "Enter only integer values"
        'TxtSlno
        Me.TxtSlno.ContentType = CtrlLib.TextType.Integer
        Me.TxtSlno.FocusColor = System.Drawing.Color.Empty
        Me.TxtSlno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSlno.GetKeyPress = True
        Me.TxtSlno.Location = New System.Drawing.Point(78, 6)
        Me.TxtSlno.Name = "TxtSlno"
        Me.TxtSlno.NextControl = Me.TxtICode
        Me.TxtSlno.Size = New System.Drawing.Size(93, 22)
        Me.TxtSlno.TabIndex = 3
        Me.TxtSlno.TextChangeMessage = "Enter only integer values"
        'Label12
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Khaki
        Me.Label12.Location = New System.Drawing.Point(7, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 16)
        Me.Label12.TabIndex = 49
        Me.Label12.Text = "Sl.No."
        'DtpEDate
        Me.DtpEDate.Checked = False
        Me.DtpEDate.CustomFormat = "dd-MMM-yyyy"
        Me.DtpEDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpEDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpEDate.Location = New System.Drawing.Point(338, 36)
        Me.DtpEDate.Name = "DtpEDate"
        Me.DtpEDate.Size = New System.Drawing.Size(99, 22)
        Me.DtpEDate.TabIndex = 5
        Me.DtpEDate.Value = New Date(2001, 1, 1, 0, 50, 41, 861)
        'Label10
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Khaki
        Me.Label10.Location = New System.Drawing.Point(245, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "Ex:Date"
        'TxtSRate
        Me.TxtSRate.ContentType = CtrlLib.TextType.TwoDigitFloat
        Me.TxtSRate.FocusColor = System.Drawing.Color.Empty
        Me.TxtSRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSRate.GetKeyPress = True
        Me.TxtSRate.Location = New System.Drawing.Point(688, 4)
        Me.TxtSRate.Name = "TxtSRate"
        Me.TxtSRate.NextControl = Me.TxtQty
        Me.TxtSRate.Size = New System.Drawing.Size(99, 22)
        Me.TxtSRate.TabIndex = 5
        Me.TxtSRate.TextChangeMessage = Nothing
        'Label8
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Khaki
        Me.Label8.Location = New System.Drawing.Point(623, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 17)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "MRP"
        'Label7
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Khaki
        Me.Label7.Location = New System.Drawing.Point(7, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 16)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Batch ID"
        'Button2
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(797, 89)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(73, 23)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "Clear"
        Me.Button2.UseVisualStyleBackColor = False
        'Button1
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(172, 35)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(33, 22)
        Me.Button1.TabIndex = 39
        Me.Button1.Text = ". . ."
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = False
        'Label23
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Khaki
        Me.Label23.Location = New System.Drawing.Point(623, 70)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(86, 15)
        Me.Label23.TabIndex = 32
        Me.Label23.Text = "Disc, Free"
        'TxtTotAmt
        Me.TxtTotAmt.BackColor = System.Drawing.Color.White
        Me.TxtTotAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotAmt.Location = New System.Drawing.Point(690, 93)
        Me.TxtTotAmt.Name = "TxtTotAmt"
        Me.TxtTotAmt.Size = New System.Drawing.Size(98, 19)
        Me.TxtTotAmt.TabIndex = 31
        Me.TxtTotAmt.Text = "00"
        Me.TxtTotAmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label22
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Khaki
        Me.Label22.Location = New System.Drawing.Point(623, 96)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 21)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "Total Amt"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TxtNet
        Me.TxtNet.BackColor = System.Drawing.Color.White
        Me.TxtNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNet.Location = New System.Drawing.Point(78, 94)
        Me.TxtNet.Name = "TxtNet"
        Me.TxtNet.Size = New System.Drawing.Size(93, 19)
        Me.TxtNet.TabIndex = 27
        Me.TxtNet.Text = "00"
        Me.TxtNet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TxtTaxAmt
        Me.TxtTaxAmt.BackColor = System.Drawing.Color.White
        Me.TxtTaxAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTaxAmt.Location = New System.Drawing.Point(534, 94)
        Me.TxtTaxAmt.Name = "TxtTaxAmt"
        Me.TxtTaxAmt.Size = New System.Drawing.Size(75, 19)
        Me.TxtTaxAmt.TabIndex = 29
        Me.TxtTaxAmt.Text = "00"
        Me.TxtTaxAmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label19
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Khaki
        Me.Label19.Location = New System.Drawing.Point(467, 95)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 21)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "Tax Amt"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label20
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Khaki
        Me.Label20.Location = New System.Drawing.Point(7, 100)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 16)
        Me.Label20.TabIndex = 26
        Me.Label20.Text = "Net Value"
        'Label16
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Khaki
        Me.Label16.Location = New System.Drawing.Point(468, 71)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(86, 18)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Cash Disc:"
        'TxtPaid
        Me.TxtPaid.ContentType = CtrlLib.TextType.TwoDigitFloat
        Me.TxtPaid.FocusColor = System.Drawing.Color.Empty
        Me.TxtPaid.GetKeyPress = False
        Me.TxtPaid.Location = New System.Drawing.Point(95, 483)
        Me.TxtPaid.Name = "TxtPaid"
        Me.TxtPaid.NextControl = Me.BtnSave
        Me.TxtPaid.Size = New System.Drawing.Size(95, 20)
        Me.TxtPaid.TabIndex = 37
        Me.TxtPaid.TextChangeMessage = Nothing
        'BtnSave
        Me.BtnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BtnSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnSave.Location = New System.Drawing.Point(651, 482)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(105, 25)
        Me.BtnSave.TabIndex = 13
        Me.BtnSave.Text = "Save"
        Me.BtnSave.UseVisualStyleBackColor = False
        'Label24
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Khaki
        Me.Label24.Location = New System.Drawing.Point(15, 489)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(87, 16)
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "Amount Paid"
        'TxtGTot
        Me.TxtGTot.BackColor = System.Drawing.Color.White
        Me.TxtGTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGTot.Location = New System.Drawing.Point(766, 457)
        Me.TxtGTot.Name = "TxtGTot"
        Me.TxtGTot.Size = New System.Drawing.Size(106, 19)
        Me.TxtGTot.TabIndex = 35
        Me.TxtGTot.Text = "00"
        Me.TxtGTot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'aa
        Me.aa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aa.ForeColor = System.Drawing.Color.Khaki
        Me.aa.Location = New System.Drawing.Point(680, 462)
        Me.aa.Name = "aa"
        Me.aa.Size = New System.Drawing.Size(87, 16)
        Me.aa.TabIndex = 34
        Me.aa.Text = "Total Amount"
        'TxtBal
        Me.TxtBal.BackColor = System.Drawing.Color.White
        Me.TxtBal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBal.Location = New System.Drawing.Point(310, 484)
        Me.TxtBal.Name = "TxtBal"
        Me.TxtBal.Size = New System.Drawing.Size(107, 19)
        Me.TxtBal.TabIndex = 39
        Me.TxtBal.Text = "00"
        Me.TxtBal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label28
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Khaki
        Me.Label28.Location = New System.Drawing.Point(241, 487)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(65, 16)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = "Balance "
        'PPv
        Me.PPv.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PPv.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PPv.ClientSize = New System.Drawing.Size(400, 300)
        Me.PPv.Enabled = True
        Me.PPv.Icon = CType(resources.GetObject("PPv.Icon"), System.Drawing.Icon)
        Me.PPv.Name = "PPv"
        Me.PPv.Visible = False
        'BtnNew
        Me.BtnNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BtnNew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnNew.Location = New System.Drawing.Point(534, 482)
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(105, 25)
        Me.BtnNew.TabIndex = 41
        Me.BtnNew.Text = "New"
        Me.BtnNew.UseVisualStyleBackColor = False
        'BtnLoad
        Me.BtnLoad.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BtnLoad.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnLoad.Location = New System.Drawing.Point(185, 25)
        Me.BtnLoad.Name = "BtnLoad"
        Me.BtnLoad.Size = New System.Drawing.Size(47, 21)
        Me.BtnLoad.TabIndex = 42
        Me.BtnLoad.Text = "Find"
        Me.BtnLoad.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnLoad.UseVisualStyleBackColor = False
        'Button7
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(768, 482)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(105, 25)
        Me.Button7.TabIndex = 44
        Me.Button7.Text = "Close"
        Me.Button7.UseVisualStyleBackColor = False
        'TxtTinNo
        Me.TxtTinNo.BackColor = System.Drawing.Color.White
        Me.TxtTinNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTinNo.Location = New System.Drawing.Point(631, 20)
        Me.TxtTinNo.Name = "TxtTinNo"
        Me.TxtTinNo.Size = New System.Drawing.Size(162, 19)
        Me.TxtTinNo.TabIndex = 32
        Me.TxtTinNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label14
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Khaki
        Me.Label14.Location = New System.Drawing.Point(576, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(49, 16)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "TIN No"
        'TxtSName
        Me.TxtSName.BackColor = System.Drawing.Color.White
        Me.TxtSName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSName.Location = New System.Drawing.Point(346, 51)
        Me.TxtSName.Name = "TxtSName"
        Me.TxtSName.Size = New System.Drawing.Size(447, 20)
        Me.TxtSName.TabIndex = 30
        Me.TxtSName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TxtSCode
        Me.TxtSCode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.RecentlyUsedList
        Me.TxtSCode.ContentType = CtrlLib.TextType.UpperCase
        Me.TxtSCode.FocusColor = System.Drawing.Color.Empty
        Me.TxtSCode.GetKeyPress = True
        Me.TxtSCode.Location = New System.Drawing.Point(346, 20)
        Me.TxtSCode.Name = "TxtSCode"
        Me.TxtSCode.NextControl = Me.TxtICode
        Me.TxtSCode.Size = New System.Drawing.Size(106, 20)
        Me.TxtSCode.TabIndex = 1
        Me.TxtSCode.TextChangeMessage = Nothing
        'TxtBillNo
        Me.TxtBillNo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.RecentlyUsedList
        Me.TxtBillNo.ContentType = CtrlLib.TextType.UpperCase
        Me.TxtBillNo.FocusColor = System.Drawing.Color.Empty
        Me.TxtBillNo.GetKeyPress = True
        Me.TxtBillNo.Location = New System.Drawing.Point(84, 25)
        Me.TxtBillNo.Name = "TxtBillNo"
        Me.TxtBillNo.NextControl = Me.DtpBDate
        Me.TxtBillNo.Size = New System.Drawing.Size(101, 20)
        Me.TxtBillNo.TabIndex = 0
        Me.TxtBillNo.TextChangeMessage = Nothing
        'DtpBDate
        Me.DtpBDate.CustomFormat = "dd-MMM-yyyy"
        Me.DtpBDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpBDate.Location = New System.Drawing.Point(84, 51)
        Me.DtpBDate.Name = "DtpBDate"
        Me.DtpBDate.Size = New System.Drawing.Size(103, 20)
        Me.DtpBDate.TabIndex = 2
        Me.DtpBDate.Value = New Date(2001, 1, 1, 0, 50, 41, 861)
        'Label3
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Khaki
        Me.Label3.Location = New System.Drawing.Point(253, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Supplier Code"
        'Label1
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Khaki
        Me.Label1.Location = New System.Drawing.Point(14, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Bill No"
        'Label4
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Khaki
        Me.Label4.Location = New System.Drawing.Point(253, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Supplier Name"
        'Label2
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Khaki
        Me.Label2.Location = New System.Drawing.Point(14, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Bill Date"
        'Button3
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(458, 20)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(48, 21)
        Me.Button3.TabIndex = 45
        Me.Button3.Text = "Find"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.UseVisualStyleBackColor = False
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PurchaseEntryToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(852, 23)
        Me.MenuStrip1.TabIndex = 47
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        'PurchaseEntryToolStripMenuItem
        Me.PurchaseEntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.ToolStripMenuItem1, Me.FindToolStripMenuItem, Me.ToolStripSeparator2, Me.PrintToolStripMenuItem, Me.ToolStripSeparator1, Me.CloseToolStripMenuItem})
        Me.PurchaseEntryToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PurchaseEntryToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PurchaseEntryToolStripMenuItem.Name = "PurchaseEntryToolStripMenuItem"
        Me.PurchaseEntryToolStripMenuItem.Size = New System.Drawing.Size(104, 17)
        Me.PurchaseEntryToolStripMenuItem.Text = "Purchase Entry"
        'NewToolStripMenuItem
        Me.NewToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.NewToolStripMenuItem.Text = "New"
        'ToolStripMenuItem1
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(111, 22)
        Me.ToolStripMenuItem1.Text = "Save"
        'FindToolStripMenuItem
        Me.FindToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
        Me.FindToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.FindToolStripMenuItem.Text = "Find"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(108, 6)
        'PrintToolStripMenuItem
        Me.PrintToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(108, 6)
        'CloseToolStripMenuItem
        Me.CloseToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        'PictureBox1
        Me.PictureBox1.Image = My.Resources.Resources.S1
        Me.PictureBox1.Location = New System.Drawing.Point(805, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(115, 29)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 121
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        'TxtBillAmt
        Me.TxtBillAmt.BackColor = System.Drawing.Color.White
        Me.TxtBillAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBillAmt.Location = New System.Drawing.Point(310, 457)
        Me.TxtBillAmt.Name = "TxtBillAmt"
        Me.TxtBillAmt.Size = New System.Drawing.Size(107, 19)
        Me.TxtBillAmt.TabIndex = 123
        Me.TxtBillAmt.Text = "00"
        Me.TxtBillAmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label18
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Khaki
        Me.Label18.Location = New System.Drawing.Point(240, 459)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(87, 16)
        Me.Label18.TabIndex = 122
        Me.Label18.Text = "Bill Amount"
        'Label25
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Khaki
        Me.Label25.Location = New System.Drawing.Point(457, 460)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(87, 16)
        Me.Label25.TabIndex = 124
        Me.Label25.Text = "Tax Amount"
        'TxtTaxTot
        Me.TxtTaxTot.BackColor = System.Drawing.Color.White
        Me.TxtTaxTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTaxTot.Location = New System.Drawing.Point(535, 456)
        Me.TxtTaxTot.Name = "TxtTaxTot"
        Me.TxtTaxTot.Size = New System.Drawing.Size(102, 19)
        Me.TxtTaxTot.TabIndex = 127
        Me.TxtTaxTot.Text = "00"
        Me.TxtTaxTot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TxtTotQty
        Me.TxtTotQty.BackColor = System.Drawing.Color.White
        Me.TxtTotQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotQty.Location = New System.Drawing.Point(98, 457)
        Me.TxtTotQty.Name = "TxtTotQty"
        Me.TxtTotQty.Size = New System.Drawing.Size(91, 19)
        Me.TxtTotQty.TabIndex = 129
        Me.TxtTotQty.Text = "00"
        Me.TxtTotQty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label27
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Khaki
        Me.Label27.Location = New System.Drawing.Point(15, 462)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(87, 16)
        Me.Label27.TabIndex = 128
        Me.Label27.Text = "Total Qty"
        'FrmPurch0
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.IndianRed
        Me.ClientSize = New System.Drawing.Size(894, 518)
        Me.Controls.Add(Me.TxtTotQty)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TxtTaxTot)
        Me.Controls.Add(Me.TxtBillAmt)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.DtpBDate)
        Me.Controls.Add(Me.TxtBillNo)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnLoad)
        Me.Controls.Add(Me.BtnNew)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.dg)
        Me.Controls.Add(Me.TxtSCode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtSName)
        Me.Controls.Add(Me.TxtTinNo)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TxtGTot)
        Me.Controls.Add(Me.aa)
        Me.Controls.Add(Me.TxtPaid)
        Me.Controls.Add(Me.TxtBal)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "FrmPurch0"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchase Entry "
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
