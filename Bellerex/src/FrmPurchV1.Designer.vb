Partial Class FrmPurchV1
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

    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.purch_item_Style = New System.Windows.Forms.DataGridTableStyle
        Me.ItemCode = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ItemName = New System.Windows.Forms.DataGridTextBoxColumn
        Me.PRate = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TotalPurchase = New System.Windows.Forms.DataGridTextBoxColumn
        Me.PurchaseAmount = New System.Windows.Forms.DataGridTextBoxColumn
        Me.item_stock_Style = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.batch_stockStyle = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn8 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn9 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn10 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn11 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Purch_Summ_Style = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn12 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn13 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn14 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn15 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn16 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn17 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Sales_Summ_Style = New System.Windows.Forms.DataGridTableStyle
        Me.sBillNoStyle = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn18 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Sales_Item_Style = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn19 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn20 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn21 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn22 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn23 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn39 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.supp_due_style = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn24 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn25 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn26 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.cust_due_style = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn29 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn27 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn28 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.profit_summbleStyle = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn30 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn31 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn32 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn33 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn34 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn35 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn36 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn37 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn38 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LabSum = New System.Windows.Forms.Label
        Me.ClmModel = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ClmMrp = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ClmManu = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ModelColumn40 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.MrpColumn40 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ManuColumn40 = New System.Windows.Forms.DataGridTextBoxColumn
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGrid1
        '
        Me.DataGrid1.AlternatingBackColor = System.Drawing.Color.SkyBlue
        Me.DataGrid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid1.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.Silver
        Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGrid1.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid1.CaptionForeColor = System.Drawing.Color.MidnightBlue
        Me.DataGrid1.CaptionText = "Report"
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.FlatMode = True
        Me.DataGrid1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid1.ForeColor = System.Drawing.Color.Black
        Me.DataGrid1.GridLineColor = System.Drawing.Color.DimGray
        Me.DataGrid1.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.DataGrid1.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.DataGrid1.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DataGrid1.HeaderForeColor = System.Drawing.Color.White
        Me.DataGrid1.LinkColor = System.Drawing.Color.MidnightBlue
        Me.DataGrid1.Location = New System.Drawing.Point(3, 7)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.DarkGray
        Me.DataGrid1.ParentRowsForeColor = System.Drawing.Color.Black
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(745, 348)
        Me.DataGrid1.TabIndex = 1
        '
        'purch_item_Style
        '
        Me.purch_item_Style.AlternatingBackColor = System.Drawing.Color.Gainsboro
        Me.purch_item_Style.DataGrid = Me.DataGrid1
        Me.purch_item_Style.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.ItemCode, Me.ItemName, Me.PRate, Me.TotalPurchase, Me.PurchaseAmount})
        Me.purch_item_Style.HeaderFont = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.purch_item_Style.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.purch_item_Style.MappingName = "purch_item"
        Me.purch_item_Style.ReadOnly = True
        '
        'ItemCode
        '
        Me.ItemCode.Format = ""
        Me.ItemCode.FormatInfo = Nothing
        Me.ItemCode.HeaderText = "Item Code"
        Me.ItemCode.MappingName = "icode"
        Me.ItemCode.NullText = ""
        Me.ItemCode.Width = 75
        '
        'ItemName
        '
        Me.ItemName.Format = ""
        Me.ItemName.FormatInfo = Nothing
        Me.ItemName.HeaderText = "Item Name"
        Me.ItemName.MappingName = "iname"
        Me.ItemName.NullText = ""
        Me.ItemName.Width = 250
        '
        'PRate
        '
        Me.PRate.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.PRate.Format = "##,###.00"
        Me.PRate.FormatInfo = Nothing
        Me.PRate.HeaderText = "Purchase Rate"
        Me.PRate.MappingName = "irate"
        Me.PRate.NullText = "0"
        Me.PRate.Width = 150
        '
        'TotalPurchase
        '
        Me.TotalPurchase.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.TotalPurchase.Format = ""
        Me.TotalPurchase.FormatInfo = Nothing
        Me.TotalPurchase.HeaderText = "Total Purchase"
        Me.TotalPurchase.MappingName = "siqty"
        Me.TotalPurchase.NullText = "0"
        Me.TotalPurchase.Width = 150
        '
        'PurchaseAmount
        '
        Me.PurchaseAmount.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.PurchaseAmount.Format = "##,###.00"
        Me.PurchaseAmount.FormatInfo = Nothing
        Me.PurchaseAmount.HeaderText = "Purchase Amount"
        Me.PurchaseAmount.MappingName = "samt"
        Me.PurchaseAmount.Width = 150
        '
        'item_stock_Style
        '
        Me.item_stock_Style.AlternatingBackColor = System.Drawing.Color.PapayaWhip
        Me.item_stock_Style.DataGrid = Me.DataGrid1
        Me.item_stock_Style.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn6, Me.ClmModel, Me.ClmMrp, Me.ClmManu, Me.DataGridTextBoxColumn7})
        Me.item_stock_Style.GridLineColor = System.Drawing.Color.Gray
        Me.item_stock_Style.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.item_stock_Style.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.item_stock_Style.MappingName = "item_stock"
        Me.item_stock_Style.ReadOnly = True
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "Item Code"
        Me.DataGridTextBoxColumn5.MappingName = "icode"
        Me.DataGridTextBoxColumn5.NullText = ""
        Me.DataGridTextBoxColumn5.Width = 75
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.HeaderText = "Item Name"
        Me.DataGridTextBoxColumn6.MappingName = "iname"
        Me.DataGridTextBoxColumn6.NullText = ""
        Me.DataGridTextBoxColumn6.Width = 275
        '
        'DataGridTextBoxColumn7
        '
        Me.DataGridTextBoxColumn7.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn7.Format = ""
        Me.DataGridTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridTextBoxColumn7.HeaderText = "Total Stock"
        Me.DataGridTextBoxColumn7.MappingName = "sstock"
        '
        'batch_stockStyle
        '
        Me.batch_stockStyle.AlternatingBackColor = System.Drawing.Color.LightCyan
        Me.batch_stockStyle.DataGrid = Me.DataGrid1
        Me.batch_stockStyle.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn8, Me.DataGridTextBoxColumn9, Me.DataGridTextBoxColumn10, Me.ModelColumn40, Me.MrpColumn40, Me.ManuColumn40, Me.DataGridTextBoxColumn11})
        Me.batch_stockStyle.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.batch_stockStyle.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.batch_stockStyle.MappingName = "batch_stock"
        Me.batch_stockStyle.ReadOnly = True
        '
        'DataGridTextBoxColumn8
        '
        Me.DataGridTextBoxColumn8.Format = ""
        Me.DataGridTextBoxColumn8.FormatInfo = Nothing
        Me.DataGridTextBoxColumn8.HeaderText = "Item Code"
        Me.DataGridTextBoxColumn8.MappingName = "icode"
        Me.DataGridTextBoxColumn8.NullText = ""
        Me.DataGridTextBoxColumn8.Width = 75
        '
        'DataGridTextBoxColumn9
        '
        Me.DataGridTextBoxColumn9.Format = ""
        Me.DataGridTextBoxColumn9.FormatInfo = Nothing
        Me.DataGridTextBoxColumn9.HeaderText = "Item Name"
        Me.DataGridTextBoxColumn9.MappingName = "iname"
        Me.DataGridTextBoxColumn9.NullText = ""
        Me.DataGridTextBoxColumn9.Width = 200
        '
        'DataGridTextBoxColumn10
        '
        Me.DataGridTextBoxColumn10.Format = ""
        Me.DataGridTextBoxColumn10.FormatInfo = Nothing
        Me.DataGridTextBoxColumn10.HeaderText = "Batch"
        Me.DataGridTextBoxColumn10.MappingName = "ibatch"
        Me.DataGridTextBoxColumn10.NullText = ""
        '
        'DataGridTextBoxColumn11
        '
        Me.DataGridTextBoxColumn11.Format = ""
        Me.DataGridTextBoxColumn11.FormatInfo = Nothing
        Me.DataGridTextBoxColumn11.HeaderText = "Stock"
        Me.DataGridTextBoxColumn11.MappingName = "sstock"
        Me.DataGridTextBoxColumn11.NullText = "0"
        Me.DataGridTextBoxColumn11.Width = 80
        '
        'Purch_Summ_Style
        '
        Me.Purch_Summ_Style.AlternatingBackColor = System.Drawing.Color.PowderBlue
        Me.Purch_Summ_Style.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Purch_Summ_Style.DataGrid = Me.DataGrid1
        Me.Purch_Summ_Style.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn12, Me.DataGridTextBoxColumn13, Me.DataGridTextBoxColumn14, Me.DataGridTextBoxColumn15, Me.DataGridTextBoxColumn16, Me.DataGridTextBoxColumn17})
        Me.Purch_Summ_Style.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Purch_Summ_Style.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.Purch_Summ_Style.MappingName = "purch_summ"
        '
        'DataGridTextBoxColumn12
        '
        Me.DataGridTextBoxColumn12.Format = ""
        Me.DataGridTextBoxColumn12.FormatInfo = Nothing
        Me.DataGridTextBoxColumn12.HeaderText = "Bill No"
        Me.DataGridTextBoxColumn12.MappingName = "billno"
        Me.DataGridTextBoxColumn12.Width = 75
        '
        'DataGridTextBoxColumn13
        '
        Me.DataGridTextBoxColumn13.Format = "dd-MMM-yyyy"
        Me.DataGridTextBoxColumn13.FormatInfo = Nothing
        Me.DataGridTextBoxColumn13.HeaderText = "Bill Date"
        Me.DataGridTextBoxColumn13.MappingName = "bdate"
        Me.DataGridTextBoxColumn13.Width = 75
        '
        'DataGridTextBoxColumn14
        '
        Me.DataGridTextBoxColumn14.Format = ""
        Me.DataGridTextBoxColumn14.FormatInfo = Nothing
        Me.DataGridTextBoxColumn14.HeaderText = "Supplier Name"
        Me.DataGridTextBoxColumn14.MappingName = "sname"
        Me.DataGridTextBoxColumn14.NullText = ""
        Me.DataGridTextBoxColumn14.Width = 250
        '
        'DataGridTextBoxColumn15
        '
        Me.DataGridTextBoxColumn15.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn15.Format = "##,###.00"
        Me.DataGridTextBoxColumn15.FormatInfo = Nothing
        Me.DataGridTextBoxColumn15.HeaderText = "Total Amount"
        Me.DataGridTextBoxColumn15.MappingName = "tamt"
        Me.DataGridTextBoxColumn15.NullText = "0"
        Me.DataGridTextBoxColumn15.Width = 150
        '
        'DataGridTextBoxColumn16
        '
        Me.DataGridTextBoxColumn16.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn16.Format = "##,###.00"
        Me.DataGridTextBoxColumn16.FormatInfo = Nothing
        Me.DataGridTextBoxColumn16.HeaderText = "Amount Paid"
        Me.DataGridTextBoxColumn16.MappingName = "pamt"
        Me.DataGridTextBoxColumn16.NullText = "0"
        Me.DataGridTextBoxColumn16.Width = 150
        '
        'DataGridTextBoxColumn17
        '
        Me.DataGridTextBoxColumn17.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn17.Format = "##,###.00"
        Me.DataGridTextBoxColumn17.FormatInfo = Nothing
        Me.DataGridTextBoxColumn17.HeaderText = "Balance"
        Me.DataGridTextBoxColumn17.MappingName = "bamt"
        Me.DataGridTextBoxColumn17.NullText = "0"
        Me.DataGridTextBoxColumn17.Width = 152
        '
        'Sales_Summ_Style
        '
        Me.Sales_Summ_Style.AlternatingBackColor = System.Drawing.Color.PowderBlue
        Me.Sales_Summ_Style.DataGrid = Me.DataGrid1
        Me.Sales_Summ_Style.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.sBillNoStyle, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn18})
        Me.Sales_Summ_Style.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.Sales_Summ_Style.MappingName = "sales_summ"
        Me.Sales_Summ_Style.ReadOnly = True
        '
        'sBillNoStyle
        '
        Me.sBillNoStyle.Format = ""
        Me.sBillNoStyle.FormatInfo = Nothing
        Me.sBillNoStyle.HeaderText = "Bill No"
        Me.sBillNoStyle.MappingName = "billno"
        Me.sBillNoStyle.NullText = ""
        Me.sBillNoStyle.Width = 75
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = "dd-MMM-yyyy"
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Bill Date"
        Me.DataGridTextBoxColumn2.MappingName = "bdate"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.Width = 75
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Customer Name"
        Me.DataGridTextBoxColumn3.MappingName = "cname"
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.Width = 250
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn1.Format = "##,###.00"
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Total Amount"
        Me.DataGridTextBoxColumn1.MappingName = "tamt"
        Me.DataGridTextBoxColumn1.NullText = "0"
        Me.DataGridTextBoxColumn1.Width = 150
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn4.Format = "##,###.00"
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Amount Paid"
        Me.DataGridTextBoxColumn4.MappingName = "pamt"
        Me.DataGridTextBoxColumn4.NullText = "0"
        Me.DataGridTextBoxColumn4.Width = 150
        '
        'DataGridTextBoxColumn18
        '
        Me.DataGridTextBoxColumn18.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn18.Format = "##,###.00"
        Me.DataGridTextBoxColumn18.FormatInfo = Nothing
        Me.DataGridTextBoxColumn18.HeaderText = "Balance Amount"
        Me.DataGridTextBoxColumn18.MappingName = "bamt"
        Me.DataGridTextBoxColumn18.NullText = "0"
        Me.DataGridTextBoxColumn18.Width = 150
        '
        'Sales_Item_Style
        '
        Me.Sales_Item_Style.AlternatingBackColor = System.Drawing.Color.MistyRose
        Me.Sales_Item_Style.DataGrid = Me.DataGrid1
        Me.Sales_Item_Style.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn19, Me.DataGridTextBoxColumn20, Me.DataGridTextBoxColumn21, Me.DataGridTextBoxColumn22, Me.DataGridTextBoxColumn23, Me.DataGridTextBoxColumn39})
        Me.Sales_Item_Style.HeaderBackColor = System.Drawing.Color.BurlyWood
        Me.Sales_Item_Style.HeaderFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sales_Item_Style.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.Sales_Item_Style.MappingName = "sales_item"
        Me.Sales_Item_Style.ReadOnly = True
        '
        'DataGridTextBoxColumn19
        '
        Me.DataGridTextBoxColumn19.Format = ""
        Me.DataGridTextBoxColumn19.FormatInfo = Nothing
        Me.DataGridTextBoxColumn19.HeaderText = "Item Code"
        Me.DataGridTextBoxColumn19.MappingName = "icode"
        Me.DataGridTextBoxColumn19.Width = 75
        '
        'DataGridTextBoxColumn20
        '
        Me.DataGridTextBoxColumn20.Format = ""
        Me.DataGridTextBoxColumn20.FormatInfo = Nothing
        Me.DataGridTextBoxColumn20.HeaderText = "Item Name"
        Me.DataGridTextBoxColumn20.MappingName = "iname"
        Me.DataGridTextBoxColumn20.NullText = ""
        Me.DataGridTextBoxColumn20.Width = 250
        '
        'DataGridTextBoxColumn21
        '
        Me.DataGridTextBoxColumn21.Format = ""
        Me.DataGridTextBoxColumn21.FormatInfo = Nothing
        Me.DataGridTextBoxColumn21.HeaderText = "Batch"
        Me.DataGridTextBoxColumn21.MappingName = "ibatch"
        Me.DataGridTextBoxColumn21.NullText = ""
        Me.DataGridTextBoxColumn21.Width = 75
        '
        'DataGridTextBoxColumn22
        '
        Me.DataGridTextBoxColumn22.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn22.Format = "##,###.00"
        Me.DataGridTextBoxColumn22.FormatInfo = Nothing
        Me.DataGridTextBoxColumn22.HeaderText = "MRP"
        Me.DataGridTextBoxColumn22.MappingName = "mrp"
        Me.DataGridTextBoxColumn22.Width = 75
        '
        'DataGridTextBoxColumn23
        '
        Me.DataGridTextBoxColumn23.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn23.Format = ""
        Me.DataGridTextBoxColumn23.FormatInfo = Nothing
        Me.DataGridTextBoxColumn23.HeaderText = "Qty Sold"
        Me.DataGridTextBoxColumn23.MappingName = "siqty"
        Me.DataGridTextBoxColumn23.NullText = ""
        Me.DataGridTextBoxColumn23.Width = 75
        '
        'DataGridTextBoxColumn39
        '
        Me.DataGridTextBoxColumn39.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn39.Format = "##,###.00"
        Me.DataGridTextBoxColumn39.FormatInfo = Nothing
        Me.DataGridTextBoxColumn39.HeaderText = "Sales Amt"
        Me.DataGridTextBoxColumn39.MappingName = "amt"
        Me.DataGridTextBoxColumn39.Width = 75
        '
        'supp_due_style
        '
        Me.supp_due_style.AlternatingBackColor = System.Drawing.Color.MistyRose
        Me.supp_due_style.DataGrid = Me.DataGrid1
        Me.supp_due_style.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn24, Me.DataGridTextBoxColumn25, Me.DataGridTextBoxColumn26})
        Me.supp_due_style.HeaderFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.supp_due_style.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.supp_due_style.MappingName = "supp_due"
        Me.supp_due_style.ReadOnly = True
        '
        'DataGridTextBoxColumn24
        '
        Me.DataGridTextBoxColumn24.Format = ""
        Me.DataGridTextBoxColumn24.FormatInfo = Nothing
        Me.DataGridTextBoxColumn24.HeaderText = "Supplier Code"
        Me.DataGridTextBoxColumn24.MappingName = "scode"
        Me.DataGridTextBoxColumn24.NullText = ""
        Me.DataGridTextBoxColumn24.ReadOnly = True
        Me.DataGridTextBoxColumn24.Width = 150
        '
        'DataGridTextBoxColumn25
        '
        Me.DataGridTextBoxColumn25.Format = ""
        Me.DataGridTextBoxColumn25.FormatInfo = Nothing
        Me.DataGridTextBoxColumn25.HeaderText = "Supplier Name"
        Me.DataGridTextBoxColumn25.MappingName = "sname"
        Me.DataGridTextBoxColumn25.Width = 250
        '
        'DataGridTextBoxColumn26
        '
        Me.DataGridTextBoxColumn26.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn26.Format = "##,###.00"
        Me.DataGridTextBoxColumn26.FormatInfo = Nothing
        Me.DataGridTextBoxColumn26.HeaderText = "Amount Due"
        Me.DataGridTextBoxColumn26.MappingName = "bamt"
        Me.DataGridTextBoxColumn26.NullText = ""
        Me.DataGridTextBoxColumn26.Width = 150
        '
        'cust_due_style
        '
        Me.cust_due_style.AlternatingBackColor = System.Drawing.Color.MistyRose
        Me.cust_due_style.DataGrid = Me.DataGrid1
        Me.cust_due_style.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn29, Me.DataGridTextBoxColumn27, Me.DataGridTextBoxColumn28})
        Me.cust_due_style.HeaderBackColor = System.Drawing.Color.BurlyWood
        Me.cust_due_style.HeaderFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cust_due_style.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.cust_due_style.MappingName = "cust_due"
        Me.cust_due_style.ReadOnly = True
        '
        'DataGridTextBoxColumn29
        '
        Me.DataGridTextBoxColumn29.Format = ""
        Me.DataGridTextBoxColumn29.FormatInfo = Nothing
        Me.DataGridTextBoxColumn29.HeaderText = "Customer Code"
        Me.DataGridTextBoxColumn29.MappingName = "ccode"
        Me.DataGridTextBoxColumn29.NullText = ""
        Me.DataGridTextBoxColumn29.Width = 150
        '
        'DataGridTextBoxColumn27
        '
        Me.DataGridTextBoxColumn27.Format = ""
        Me.DataGridTextBoxColumn27.FormatInfo = Nothing
        Me.DataGridTextBoxColumn27.HeaderText = "Customer Name"
        Me.DataGridTextBoxColumn27.MappingName = "cname"
        Me.DataGridTextBoxColumn27.NullText = ""
        Me.DataGridTextBoxColumn27.Width = 250
        '
        'DataGridTextBoxColumn28
        '
        Me.DataGridTextBoxColumn28.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn28.Format = "##,###.00"
        Me.DataGridTextBoxColumn28.FormatInfo = Nothing
        Me.DataGridTextBoxColumn28.HeaderText = "Due Amount"
        Me.DataGridTextBoxColumn28.MappingName = "bamt"
        Me.DataGridTextBoxColumn28.NullText = "0"
        Me.DataGridTextBoxColumn28.Width = 150
        '
        'profit_summbleStyle
        '
        Me.profit_summbleStyle.DataGrid = Me.DataGrid1
        Me.profit_summbleStyle.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn30, Me.DataGridTextBoxColumn31, Me.DataGridTextBoxColumn32, Me.DataGridTextBoxColumn33, Me.DataGridTextBoxColumn34, Me.DataGridTextBoxColumn35, Me.DataGridTextBoxColumn36, Me.DataGridTextBoxColumn37, Me.DataGridTextBoxColumn38})
        Me.profit_summbleStyle.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.profit_summbleStyle.MappingName = "profit_summ"
        '
        'DataGridTextBoxColumn30
        '
        Me.DataGridTextBoxColumn30.Format = ""
        Me.DataGridTextBoxColumn30.FormatInfo = Nothing
        Me.DataGridTextBoxColumn30.HeaderText = "Item Code"
        Me.DataGridTextBoxColumn30.MappingName = "icode"
        Me.DataGridTextBoxColumn30.NullText = ""
        Me.DataGridTextBoxColumn30.Width = 75
        '
        'DataGridTextBoxColumn31
        '
        Me.DataGridTextBoxColumn31.Format = ""
        Me.DataGridTextBoxColumn31.FormatInfo = Nothing
        Me.DataGridTextBoxColumn31.HeaderText = "Item Name"
        Me.DataGridTextBoxColumn31.MappingName = "iname"
        Me.DataGridTextBoxColumn31.NullText = ""
        Me.DataGridTextBoxColumn31.Width = 250
        '
        'DataGridTextBoxColumn32
        '
        Me.DataGridTextBoxColumn32.Format = ""
        Me.DataGridTextBoxColumn32.FormatInfo = Nothing
        Me.DataGridTextBoxColumn32.HeaderText = "Item Batch"
        Me.DataGridTextBoxColumn32.MappingName = "ibatch"
        Me.DataGridTextBoxColumn32.NullText = ""
        Me.DataGridTextBoxColumn32.Width = 75
        '
        'DataGridTextBoxColumn33
        '
        Me.DataGridTextBoxColumn33.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn33.Format = ""
        Me.DataGridTextBoxColumn33.FormatInfo = Nothing
        Me.DataGridTextBoxColumn33.HeaderText = "Sales Qty"
        Me.DataGridTextBoxColumn33.MappingName = "iqty"
        Me.DataGridTextBoxColumn33.Width = 75
        '
        'DataGridTextBoxColumn34
        '
        Me.DataGridTextBoxColumn34.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn34.Format = "##,###.00"
        Me.DataGridTextBoxColumn34.FormatInfo = Nothing
        Me.DataGridTextBoxColumn34.HeaderText = "Purchase Rate"
        Me.DataGridTextBoxColumn34.MappingName = "prate"
        Me.DataGridTextBoxColumn34.NullText = "0"
        Me.DataGridTextBoxColumn34.Width = 150
        '
        'DataGridTextBoxColumn35
        '
        Me.DataGridTextBoxColumn35.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn35.Format = "##,###.00"
        Me.DataGridTextBoxColumn35.FormatInfo = Nothing
        Me.DataGridTextBoxColumn35.HeaderText = "Selling Rate"
        Me.DataGridTextBoxColumn35.MappingName = "mrp"
        Me.DataGridTextBoxColumn35.NullText = ""
        Me.DataGridTextBoxColumn35.Width = 150
        '
        'DataGridTextBoxColumn36
        '
        Me.DataGridTextBoxColumn36.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn36.Format = "##,###.00"
        Me.DataGridTextBoxColumn36.FormatInfo = Nothing
        Me.DataGridTextBoxColumn36.HeaderText = "Purchase"
        Me.DataGridTextBoxColumn36.MappingName = "t1"
        Me.DataGridTextBoxColumn36.NullText = ""
        Me.DataGridTextBoxColumn36.Width = 125
        '
        'DataGridTextBoxColumn37
        '
        Me.DataGridTextBoxColumn37.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn37.Format = "##,###.00"
        Me.DataGridTextBoxColumn37.FormatInfo = Nothing
        Me.DataGridTextBoxColumn37.HeaderText = "Sales"
        Me.DataGridTextBoxColumn37.MappingName = "t2"
        Me.DataGridTextBoxColumn37.NullText = ""
        Me.DataGridTextBoxColumn37.Width = 125
        '
        'DataGridTextBoxColumn38
        '
        Me.DataGridTextBoxColumn38.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn38.Format = "##,###.00"
        Me.DataGridTextBoxColumn38.FormatInfo = Nothing
        Me.DataGridTextBoxColumn38.HeaderText = "Profit Value"
        Me.DataGridTextBoxColumn38.MappingName = "t3"
        Me.DataGridTextBoxColumn38.Width = 125
        Me.DataGrid1.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.purch_item_Style, Me.item_stock_Style, Me.batch_stockStyle, Me.Purch_Summ_Style, Me.Sales_Summ_Style, Me.Sales_Item_Style, Me.supp_due_style, Me.cust_due_style, Me.profit_summbleStyle})
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.DataGrid1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(761, 401)
        Me.Panel2.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(673, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 24)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Close"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabSum)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 361)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(761, 40)
        Me.Panel1.TabIndex = 3
        '
        'LabSum
        '
        Me.LabSum.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabSum.Location = New System.Drawing.Point(12, 8)
        Me.LabSum.Name = "LabSum"
        Me.LabSum.Size = New System.Drawing.Size(655, 27)
        Me.LabSum.TabIndex = 1
        Me.LabSum.Text = "."
        '
        'ClmModel
        '
        Me.ClmModel.Format = ""
        Me.ClmModel.FormatInfo = Nothing
        Me.ClmModel.HeaderText = "Method"
        Me.ClmModel.MappingName = "imodel"
        Me.ClmModel.NullText = ""
        Me.ClmModel.Width = 200
        '
        'ClmMrp
        '
        Me.ClmMrp.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.ClmMrp.Format = "##,###.00"
        Me.ClmMrp.FormatInfo = Nothing
        Me.ClmMrp.HeaderText = "M.R.P."
        Me.ClmMrp.MappingName = "mrp"
        Me.ClmMrp.Width = 120
        '
        'ClmManu
        '
        Me.ClmManu.Format = ""
        Me.ClmManu.FormatInfo = Nothing
        Me.ClmManu.HeaderText = "Manufacturer"
        Me.ClmManu.MappingName = "imanu"
        Me.ClmManu.Width = 200
        '
        'ModelColumn40
        '
        Me.ModelColumn40.Format = ""
        Me.ModelColumn40.FormatInfo = Nothing
        Me.ModelColumn40.HeaderText = "Method"
        Me.ModelColumn40.MappingName = "imodel"
        Me.ModelColumn40.Width = 200
        '
        'MrpColumn40
        '
        Me.MrpColumn40.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.MrpColumn40.Format = "##,###.00"
        Me.MrpColumn40.FormatInfo = Nothing
        Me.MrpColumn40.HeaderText = "M.R.P."
        Me.MrpColumn40.MappingName = "mrp"
        '
        'ManuColumn40
        '
        Me.ManuColumn40.Format = ""
        Me.ManuColumn40.FormatInfo = Nothing
        Me.ManuColumn40.HeaderText = "Manufacturer"
        Me.ManuColumn40.MappingName = "imanu"
        Me.ManuColumn40.Width = 200
        '
        'FrmPurchV1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(761, 401)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "FrmPurchV1"
        Me.Text = "Report"
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents purch_item_Style As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents item_stock_Style As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents ItemCode As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ItemName As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents PRate As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TotalPurchase As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn7 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents batch_stockStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn8 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn9 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn10 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn11 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Purch_Summ_Style As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn12 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn13 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn14 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn15 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn16 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents LabSum As System.Windows.Forms.Label
    Friend WithEvents Sales_Summ_Style As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents sBillNoStyle As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn18 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Sales_Item_Style As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn19 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn20 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn21 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn22 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn23 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents supp_due_style As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn24 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn25 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn26 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents cust_due_style As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn29 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn27 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn28 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents profit_summbleStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn30 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn31 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn32 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn33 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn34 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn35 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn36 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn37 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn38 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn39 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents PurchaseAmount As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ClmModel As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ClmMrp As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ClmManu As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ModelColumn40 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents MrpColumn40 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ManuColumn40 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn17 As System.Windows.Forms.DataGridTextBoxColumn
End Class
