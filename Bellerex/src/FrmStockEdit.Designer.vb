<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmStockEdit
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
        Me.dg = New System.Windows.Forms.DataGrid()
        Me.BatchColumn2 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.ItemNameColumn3 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.StockColumn4 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.MRPColumn5 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.EDateColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.TaxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.CmbSearch = New System.Windows.Forms.ComboBox()
        Me.DtpEDate = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtSRate = New CtrlLib.NumText()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtQty = New CtrlLib.NumText()
        Me.TxtIName = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtTaxP = New CtrlLib.NumText()
        Me.TxtBatch = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtICode = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Txt1 = New System.Windows.Forms.TextBox()
        Dim DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle = New System.Windows.Forms.DataGridTableStyle()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dg
        '
        DataGridTableStyle1.DataGrid = Me.dg
        DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {DataGridTextBoxColumn1, Me.BatchColumn2, Me.ItemNameColumn3, Me.StockColumn4, Me.MRPColumn5, Me.EDateColumn1, Me.TaxColumn1})
        DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        DataGridTableStyle1.MappingName = "stockedit"
        DataGridTableStyle1.ReadOnly = True
        Me.dg.AlternatingBackColor = System.Drawing.Color.LightGray
        Me.dg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dg.BackColor = System.Drawing.Color.Gainsboro
        Me.dg.BackgroundColor = System.Drawing.Color.Silver
        Me.dg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dg.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.dg.CaptionFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.dg.CaptionForeColor = System.Drawing.Color.MidnightBlue
        Me.dg.DataMember = ""
        Me.dg.FlatMode = True
        Me.dg.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dg.ForeColor = System.Drawing.Color.Black
        Me.dg.GridLineColor = System.Drawing.Color.DimGray
        Me.dg.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dg.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dg.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dg.HeaderForeColor = System.Drawing.Color.White
        Me.dg.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dg.Location = New System.Drawing.Point(12, 66)
        Me.dg.Name = "dg"
        Me.dg.ParentRowsBackColor = System.Drawing.Color.DarkGray
        Me.dg.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dg.ReadOnly = True
        Me.dg.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dg.SelectionForeColor = System.Drawing.Color.White
        Me.dg.Size = New System.Drawing.Size(703, 229)
        Me.dg.TabIndex = 67
        Me.dg.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {DataGridTableStyle1})
        '
        'DataGridTextBoxColumn1
        '
        DataGridTextBoxColumn1.Format = ""
        DataGridTextBoxColumn1.FormatInfo = Nothing
        DataGridTextBoxColumn1.HeaderText = "Item Code"
        DataGridTextBoxColumn1.MappingName = "icode"
        DataGridTextBoxColumn1.ReadOnly = True
        DataGridTextBoxColumn1.Width = 75
        '
        'BatchColumn2
        '
        Me.BatchColumn2.Format = ""
        Me.BatchColumn2.FormatInfo = Nothing
        Me.BatchColumn2.HeaderText = "Batch"
        Me.BatchColumn2.MappingName = "ibatch"
        Me.BatchColumn2.ReadOnly = True
        Me.BatchColumn2.Width = 75
        '
        'ItemNameColumn3
        '
        Me.ItemNameColumn3.Format = ""
        Me.ItemNameColumn3.FormatInfo = Nothing
        Me.ItemNameColumn3.HeaderText = "Item Name"
        Me.ItemNameColumn3.MappingName = "iname"
        Me.ItemNameColumn3.ReadOnly = True
        Me.ItemNameColumn3.Width = 200
        '
        'StockColumn4
        '
        Me.StockColumn4.Format = ""
        Me.StockColumn4.FormatInfo = Nothing
        Me.StockColumn4.HeaderText = "Current Stock"
        Me.StockColumn4.MappingName = "cstock"
        Me.StockColumn4.Width = 75
        '
        'MRPColumn5
        '
        Me.MRPColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.MRPColumn5.Format = ""
        Me.MRPColumn5.FormatInfo = Nothing
        Me.MRPColumn5.HeaderText = "MRP"
        Me.MRPColumn5.MappingName = "mrp"
        Me.MRPColumn5.Width = 75
        '
        'EDateColumn1
        '
        Me.EDateColumn1.Format = "dd-MMM-yyyy"
        Me.EDateColumn1.FormatInfo = Nothing
        Me.EDateColumn1.HeaderText = "Exp. Date"
        Me.EDateColumn1.MappingName = "edate"
        Me.EDateColumn1.Width = 75
        '
        'TaxColumn1
        '
        Me.TaxColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.TaxColumn1.Format = ""
        Me.TaxColumn1.FormatInfo = Nothing
        Me.TaxColumn1.HeaderText = "Tax %"
        Me.TaxColumn1.MappingName = "taxp"
        Me.TaxColumn1.Width = 75
        '
        'CmbSearch
        '
        Me.CmbSearch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbSearch.Items.AddRange(New Object() {"Search with Item Code", "Search with Name", "Search with Batch"})
        Me.CmbSearch.Location = New System.Drawing.Point(12, 31)
        Me.CmbSearch.Name = "CmbSearch"
        Me.CmbSearch.Size = New System.Drawing.Size(257, 24)
        Me.CmbSearch.TabIndex = 53
        '
        'DtpEDate
        '
        Me.DtpEDate.Checked = False
        Me.DtpEDate.CustomFormat = "dd-MMM-yyyy"
        Me.DtpEDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpEDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpEDate.Location = New System.Drawing.Point(610, 331)
        Me.DtpEDate.Name = "DtpEDate"
        Me.DtpEDate.Size = New System.Drawing.Size(105, 22)
        Me.DtpEDate.TabIndex = 56
        Me.DtpEDate.Value = New Date(2001, 1, 1, 0, 50, 41, 861)
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Khaki
        Me.Label10.Location = New System.Drawing.Point(553, 339)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 65
        Me.Label10.Text = "Ex:Date"
        '
        'TxtSRate
        '
        Me.TxtSRate.ContentType = CtrlLib.TextType.Numeric
        Me.TxtSRate.FocusColor = System.Drawing.Color.Empty
        Me.TxtSRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSRate.GetKeyPress = True
        Me.TxtSRate.Location = New System.Drawing.Point(277, 333)
        Me.TxtSRate.Name = "TxtSRate"
        Me.TxtSRate.NextControl = Nothing
        Me.TxtSRate.Size = New System.Drawing.Size(104, 22)
        Me.TxtSRate.TabIndex = 54
        Me.TxtSRate.TextChangeMessage = Nothing
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Khaki
        Me.Label8.Location = New System.Drawing.Point(217, 339)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 17)
        Me.Label8.TabIndex = 64
        Me.Label8.Text = "MRP"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Khaki
        Me.Label7.Location = New System.Drawing.Point(217, 309)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 16)
        Me.Label7.TabIndex = 63
        Me.Label7.Text = "Batch ID"
        '
        'TxtQty
        '
        Me.TxtQty.ContentType = CtrlLib.TextType.Numeric
        Me.TxtQty.FocusColor = System.Drawing.Color.Empty
        Me.TxtQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQty.GetKeyPress = True
        Me.TxtQty.Location = New System.Drawing.Point(472, 334)
        Me.TxtQty.Name = "TxtQty"
        Me.TxtQty.NextControl = Nothing
        Me.TxtQty.Size = New System.Drawing.Size(66, 22)
        Me.TxtQty.TabIndex = 55
        Me.TxtQty.TextChangeMessage = Nothing
        '
        'TxtIName
        '
        Me.TxtIName.BackColor = System.Drawing.Color.White
        Me.TxtIName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIName.ForeColor = System.Drawing.Color.Black
        Me.TxtIName.Location = New System.Drawing.Point(472, 305)
        Me.TxtIName.Name = "TxtIName"
        Me.TxtIName.Size = New System.Drawing.Size(243, 18)
        Me.TxtIName.TabIndex = 59
        Me.TxtIName.Text = "Item Name"
        Me.TxtIName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Khaki
        Me.Label15.Location = New System.Drawing.Point(408, 339)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 16)
        Me.Label15.TabIndex = 61
        Me.Label15.Text = "Quantity"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Khaki
        Me.Label9.Location = New System.Drawing.Point(12, 338)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 16)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Tax(%)"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Khaki
        Me.Label6.Location = New System.Drawing.Point(405, 309)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 19)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "Item Name"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Khaki
        Me.Label5.Location = New System.Drawing.Point(12, 309)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 16)
        Me.Label5.TabIndex = 57
        Me.Label5.Text = "Item Code"
        '
        'TxtTaxP
        '
        Me.TxtTaxP.ContentType = CtrlLib.TextType.Numeric
        Me.TxtTaxP.FocusColor = System.Drawing.Color.Empty
        Me.TxtTaxP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTaxP.GetKeyPress = True
        Me.TxtTaxP.Location = New System.Drawing.Point(81, 332)
        Me.TxtTaxP.Name = "TxtTaxP"
        Me.TxtTaxP.NextControl = Nothing
        Me.TxtTaxP.Size = New System.Drawing.Size(97, 22)
        Me.TxtTaxP.TabIndex = 68
        Me.TxtTaxP.TextChangeMessage = Nothing
        '
        'TxtBatch
        '
        Me.TxtBatch.BackColor = System.Drawing.Color.White
        Me.TxtBatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBatch.ForeColor = System.Drawing.Color.Black
        Me.TxtBatch.Location = New System.Drawing.Point(276, 305)
        Me.TxtBatch.Name = "TxtBatch"
        Me.TxtBatch.Size = New System.Drawing.Size(105, 20)
        Me.TxtBatch.TabIndex = 69
        Me.TxtBatch.Text = "Item Name"
        Me.TxtBatch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Khaki
        Me.Label1.Location = New System.Drawing.Point(358, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 16)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Enter The Text"
        '
        'TxtICode
        '
        Me.TxtICode.BackColor = System.Drawing.Color.White
        Me.TxtICode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtICode.ForeColor = System.Drawing.Color.Black
        Me.TxtICode.Location = New System.Drawing.Point(81, 305)
        Me.TxtICode.Name = "TxtICode"
        Me.TxtICode.Size = New System.Drawing.Size(97, 20)
        Me.TxtICode.TabIndex = 72
        Me.TxtICode.Text = "Item Name"
        Me.TxtICode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Silver
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(636, 363)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(79, 24)
        Me.Button2.TabIndex = 74
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(554, 363)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(79, 24)
        Me.Button1.TabIndex = 73
        Me.Button1.Text = "Change"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Txt1
        '
        Me.Txt1.Location = New System.Drawing.Point(475, 33)
        Me.Txt1.Name = "Txt1"
        Me.Txt1.Size = New System.Drawing.Size(240, 20)
        Me.Txt1.TabIndex = 75
        '
        'FrmStockEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.IndianRed
        Me.ClientSize = New System.Drawing.Size(729, 398)
        Me.Controls.Add(Me.Txt1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TxtICode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtBatch)
        Me.Controls.Add(Me.TxtTaxP)
        Me.Controls.Add(Me.dg)
        Me.Controls.Add(Me.CmbSearch)
        Me.Controls.Add(Me.DtpEDate)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtSRate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtQty)
        Me.Controls.Add(Me.TxtIName)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Name = "FrmStockEdit"
        Me.Text = "Stock Register"
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmbSearch As System.Windows.Forms.ComboBox
    Friend WithEvents DtpEDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtSRate As CtrlLib.NumText
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtQty As CtrlLib.NumText
    Friend WithEvents TxtIName As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BatchColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ItemNameColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents StockColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents MRPColumn5 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents EDateColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TaxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TxtTaxP As CtrlLib.NumText
    Friend WithEvents dg As System.Windows.Forms.DataGrid
    Friend WithEvents TxtBatch As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtICode As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Txt1 As System.Windows.Forms.TextBox
End Class
