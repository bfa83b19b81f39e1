<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPurch1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DtpBDate As System.Windows.Forms.Label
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
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TxtSCode As CtrlLib.NumText
    Friend WithEvents TxtBillNo As CtrlLib.NumText
    Friend WithEvents TxtPaid As CtrlLib.NumText
    Friend WithEvents TxtGTot As System.Windows.Forms.Label
    Friend WithEvents aa As System.Windows.Forms.Label
    Friend WithEvents TxtBal As System.Windows.Forms.Label
    Friend WithEvents dgcsbatchid As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsmrp As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsedate As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TxtSName As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtTinNo As System.Windows.Forms.Label
    Friend WithEvents PPv As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PDoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents PDlg As System.Windows.Forms.PrintDialog
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BtnDelB As System.Windows.Forms.Button
    Friend WithEvents BtnDelE As System.Windows.Forms.Button
    Sub New()
        MyBase.New()
        t = New DataTable
        InitializeComponent()
    End Sub
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPurch1))
        Me.TxtSCode = New CtrlLib.NumText
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxtBillNo = New CtrlLib.NumText
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtTinNo = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TxtSName = New System.Windows.Forms.Label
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
        Me.dgcsmrp = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsedate = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TxtPaid = New CtrlLib.NumText
        Me.Label24 = New System.Windows.Forms.Label
        Me.TxtGTot = New System.Windows.Forms.Label
        Me.aa = New System.Windows.Forms.Label
        Me.TxtBal = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.PPv = New System.Windows.Forms.PrintPreviewDialog
        Me.PDoc = New System.Drawing.Printing.PrintDocument
        Me.PDlg = New System.Windows.Forms.PrintDialog
        Me.Button7 = New System.Windows.Forms.Button
        Me.BtnDelB = New System.Windows.Forms.Button
        Me.BtnDelE = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.DtpBDate = New System.Windows.Forms.Label
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtSCode
        '
        Me.TxtSCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSCode.ContentType = CtrlLib.TextType.AllCharacters
        Me.TxtSCode.FocusColor = System.Drawing.Color.Empty
        Me.TxtSCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSCode.ForeColor = System.Drawing.Color.Black
        Me.TxtSCode.GetKeyPress = True
        Me.TxtSCode.Location = New System.Drawing.Point(444, 33)
        Me.TxtSCode.Multiline = True
        Me.TxtSCode.Name = "TxtSCode"
        Me.TxtSCode.NextControl = Nothing
        Me.TxtSCode.Size = New System.Drawing.Size(113, 20)
        Me.TxtSCode.TabIndex = 6
        Me.TxtSCode.TextChangeMessage = Nothing
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Khaki
        Me.Label3.Location = New System.Drawing.Point(348, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Supplier Code"
        '
        'TxtBillNo
        '
        Me.TxtBillNo.ContentType = CtrlLib.TextType.AllCharacters
        Me.TxtBillNo.FocusColor = System.Drawing.Color.Empty
        Me.TxtBillNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBillNo.ForeColor = System.Drawing.Color.Black
        Me.TxtBillNo.GetKeyPress = True
        Me.TxtBillNo.Location = New System.Drawing.Point(69, 28)
        Me.TxtBillNo.Name = "TxtBillNo"
        Me.TxtBillNo.NextControl = Nothing
        Me.TxtBillNo.Size = New System.Drawing.Size(92, 22)
        Me.TxtBillNo.TabIndex = 2
        Me.TxtBillNo.TextChangeMessage = Nothing
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Khaki
        Me.Label1.Location = New System.Drawing.Point(11, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Bill No"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Khaki
        Me.Label2.Location = New System.Drawing.Point(11, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Bill Date"
        '
        'TxtTinNo
        '
        Me.TxtTinNo.BackColor = System.Drawing.Color.White
        Me.TxtTinNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTinNo.ForeColor = System.Drawing.Color.Black
        Me.TxtTinNo.Location = New System.Drawing.Point(654, 32)
        Me.TxtTinNo.Name = "TxtTinNo"
        Me.TxtTinNo.Size = New System.Drawing.Size(162, 19)
        Me.TxtTinNo.TabIndex = 32
        Me.TxtTinNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Khaki
        Me.Label14.Location = New System.Drawing.Point(597, 35)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(49, 16)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "TIN No"
        '
        'TxtSName
        '
        Me.TxtSName.BackColor = System.Drawing.Color.White
        Me.TxtSName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSName.ForeColor = System.Drawing.Color.Black
        Me.TxtSName.Location = New System.Drawing.Point(443, 66)
        Me.TxtSName.Name = "TxtSName"
        Me.TxtSName.Size = New System.Drawing.Size(373, 19)
        Me.TxtSName.TabIndex = 30
        Me.TxtSName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Khaki
        Me.Label4.Location = New System.Drawing.Point(348, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Supplier Name"
        '
        'dg
        '
        Me.dg.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.dg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dg.BackColor = System.Drawing.Color.OldLace
        Me.dg.BackgroundColor = System.Drawing.Color.Silver
        Me.dg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dg.CaptionBackColor = System.Drawing.Color.SaddleBrown
        Me.dg.CaptionForeColor = System.Drawing.Color.OldLace
        Me.dg.CaptionVisible = False
        Me.dg.DataMember = ""
        Me.dg.FlatMode = True
        Me.dg.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dg.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.dg.GridLineColor = System.Drawing.Color.Tan
        Me.dg.HeaderBackColor = System.Drawing.Color.Wheat
        Me.dg.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.dg.HeaderForeColor = System.Drawing.Color.SaddleBrown
        Me.dg.LinkColor = System.Drawing.Color.DarkSlateBlue
        Me.dg.Location = New System.Drawing.Point(12, 100)
        Me.dg.Name = "dg"
        Me.dg.ParentRowsBackColor = System.Drawing.Color.OldLace
        Me.dg.ParentRowsForeColor = System.Drawing.Color.DarkSlateGray
        Me.dg.ReadOnly = True
        Me.dg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dg.SelectionBackColor = System.Drawing.Color.SlateGray
        Me.dg.SelectionForeColor = System.Drawing.Color.White
        Me.dg.Size = New System.Drawing.Size(803, 227)
        Me.dg.TabIndex = 10
        Me.dg.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.SkyBlue
        Me.DataGridTableStyle1.DataGrid = Me.dg
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.dgcsSlno, Me.dgcsICode, Me.dgcsIName, Me.dgcsTRate, Me.dgcsIRate, Me.dgcsQty, Me.dgcsGValue, Me.dgcsCDisc, Me.dgcsNValue, Me.dgcsTaxAmt, Me.dgcsTotal, Me.dgcsGift, Me.dgcsbatchid, Me.dgcsmrp, Me.dgcsedate, Me.DataGridTextBoxColumn1})
        Me.DataGridTableStyle1.GridLineColor = System.Drawing.Color.SkyBlue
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
        Me.dgcsSlno.HeaderText = "Sl. No."
        Me.dgcsSlno.MappingName = "slno"
        Me.dgcsSlno.NullText = "0"
        Me.dgcsSlno.Width = 40
        '
        'dgcsICode
        '
        Me.dgcsICode.Format = ""
        Me.dgcsICode.FormatInfo = Nothing
        Me.dgcsICode.HeaderText = "Item Code  ."
        Me.dgcsICode.MappingName = "ICode"
        Me.dgcsICode.NullText = ""
        Me.dgcsICode.Width = 65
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
        Me.dgcsTRate.HeaderText = "Tax(%) ."
        Me.dgcsTRate.MappingName = "TRate"
        Me.dgcsTRate.NullText = ""
        Me.dgcsTRate.Width = 50
        '
        'dgcsIRate
        '
        Me.dgcsIRate.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsIRate.Format = ""
        Me.dgcsIRate.FormatInfo = Nothing
        Me.dgcsIRate.HeaderText = "Item Rate  ."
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
        Me.dgcsTaxAmt.Width = 60
        '
        'dgcsTotal
        '
        Me.dgcsTotal.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsTotal.Format = "#.00"
        Me.dgcsTotal.FormatInfo = Nothing
        Me.dgcsTotal.HeaderText = ">Total   ."
        Me.dgcsTotal.MappingName = "Total"
        Me.dgcsTotal.Width = 75
        '
        'dgcsGift
        '
        Me.dgcsGift.Format = ""
        Me.dgcsGift.FormatInfo = Nothing
        Me.dgcsGift.HeaderText = "Disc Or Gift"
        Me.dgcsGift.MappingName = "gift"
        Me.dgcsGift.Width = 75
        '
        'dgcsbatchid
        '
        Me.dgcsbatchid.Format = ""
        Me.dgcsbatchid.FormatInfo = Nothing
        Me.dgcsbatchid.HeaderText = "Batch ID  ."
        Me.dgcsbatchid.MappingName = "batch"
        Me.dgcsbatchid.NullText = ""
        Me.dgcsbatchid.Width = 75
        '
        'dgcsmrp
        '
        Me.dgcsmrp.Format = ""
        Me.dgcsmrp.FormatInfo = Nothing
        Me.dgcsmrp.HeaderText = "MRP  ."
        Me.dgcsmrp.MappingName = "mrp"
        Me.dgcsmrp.Width = 60
        '
        'dgcsedate
        '
        Me.dgcsedate.Format = ""
        Me.dgcsedate.FormatInfo = Nothing
        Me.dgcsedate.HeaderText = "Exp:Date ."
        Me.dgcsedate.MappingName = "edate"
        Me.dgcsedate.Width = 75
        '
        'TxtPaid
        '
        Me.TxtPaid.ContentType = CtrlLib.TextType.Numeric
        Me.TxtPaid.FocusColor = System.Drawing.Color.Empty
        Me.TxtPaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPaid.ForeColor = System.Drawing.Color.Black
        Me.TxtPaid.GetKeyPress = False
        Me.TxtPaid.Location = New System.Drawing.Point(206, 346)
        Me.TxtPaid.Name = "TxtPaid"
        Me.TxtPaid.NextControl = Nothing
        Me.TxtPaid.Size = New System.Drawing.Size(97, 22)
        Me.TxtPaid.TabIndex = 37
        Me.TxtPaid.TextChangeMessage = Nothing
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Khaki
        Me.Label24.Location = New System.Drawing.Point(169, 352)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(105, 15)
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "Paid"
        '
        'TxtGTot
        '
        Me.TxtGTot.BackColor = System.Drawing.Color.White
        Me.TxtGTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGTot.ForeColor = System.Drawing.Color.Black
        Me.TxtGTot.Location = New System.Drawing.Point(66, 347)
        Me.TxtGTot.Name = "TxtGTot"
        Me.TxtGTot.Size = New System.Drawing.Size(92, 21)
        Me.TxtGTot.TabIndex = 35
        Me.TxtGTot.Text = "00"
        Me.TxtGTot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aa
        '
        Me.aa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aa.ForeColor = System.Drawing.Color.Khaki
        Me.aa.Location = New System.Drawing.Point(12, 351)
        Me.aa.Name = "aa"
        Me.aa.Size = New System.Drawing.Size(87, 16)
        Me.aa.TabIndex = 34
        Me.aa.Text = "Total "
        '
        'TxtBal
        '
        Me.TxtBal.BackColor = System.Drawing.Color.White
        Me.TxtBal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBal.ForeColor = System.Drawing.Color.Black
        Me.TxtBal.Location = New System.Drawing.Point(369, 347)
        Me.TxtBal.Name = "TxtBal"
        Me.TxtBal.Size = New System.Drawing.Size(93, 21)
        Me.TxtBal.TabIndex = 39
        Me.TxtBal.Text = "00"
        Me.TxtBal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Khaki
        Me.Label28.Location = New System.Drawing.Point(318, 353)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(105, 14)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = "Balance "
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
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(735, 343)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 25)
        Me.Button7.TabIndex = 48
        Me.Button7.Text = "Close"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'BtnDelB
        '
        Me.BtnDelB.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnDelB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnDelB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnDelB.Location = New System.Drawing.Point(650, 343)
        Me.BtnDelB.Name = "BtnDelB"
        Me.BtnDelB.Size = New System.Drawing.Size(80, 25)
        Me.BtnDelB.TabIndex = 47
        Me.BtnDelB.Text = "Delete Bill"
        Me.BtnDelB.UseVisualStyleBackColor = False
        '
        'BtnDelE
        '
        Me.BtnDelE.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnDelE.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnDelE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnDelE.Location = New System.Drawing.Point(565, 343)
        Me.BtnDelE.Name = "BtnDelE"
        Me.BtnDelE.Size = New System.Drawing.Size(80, 25)
        Me.BtnDelE.TabIndex = 45
        Me.BtnDelE.Text = "Delete Entry"
        Me.BtnDelE.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(480, 343)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 25)
        Me.Button1.TabIndex = 49
        Me.Button1.Text = "Print"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(163, 28)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(62, 23)
        Me.Button2.TabIndex = 52
        Me.Button2.Text = "Search"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'DtpBDate
        '
        Me.DtpBDate.BackColor = System.Drawing.Color.White
        Me.DtpBDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpBDate.ForeColor = System.Drawing.Color.Black
        Me.DtpBDate.Location = New System.Drawing.Point(70, 66)
        Me.DtpBDate.Name = "DtpBDate"
        Me.DtpBDate.Size = New System.Drawing.Size(153, 19)
        Me.DtpBDate.TabIndex = 53
        Me.DtpBDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Margin Rate"
        Me.DataGridTextBoxColumn1.MappingName = "mrate"
        Me.DataGridTextBoxColumn1.Width = 75
        '
        'FrmPurch1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.IndianRed
        Me.ClientSize = New System.Drawing.Size(827, 383)
        Me.Controls.Add(Me.DtpBDate)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.BtnDelB)
        Me.Controls.Add(Me.BtnDelE)
        Me.Controls.Add(Me.dg)
        Me.Controls.Add(Me.TxtSCode)
        Me.Controls.Add(Me.TxtTinNo)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TxtSName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtBillNo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtBal)
        Me.Controls.Add(Me.TxtPaid)
        Me.Controls.Add(Me.TxtGTot)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.aa)
        Me.Controls.Add(Me.Label24)
        Me.ForeColor = System.Drawing.Color.Khaki
        Me.MaximizeBox = False
        Me.Name = "FrmPurch1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Purchase Modify"
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
