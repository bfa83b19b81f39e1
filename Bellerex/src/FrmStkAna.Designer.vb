<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmStkAna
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
        Me.stkanaStyle1 = New System.Windows.Forms.DataGridTableStyle()
        Me.stkicode = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.stkiname = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.stkimodel = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.stpIPack = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.stkimanu = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.stkibatch = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.stocstock = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.stkmrp = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.stklocn = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.stkicateg = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.stkEDate = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.itemanastyle = New System.Windows.Forms.DataGridTableStyle()
        Me.ItemCodeC = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.ItemNameColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.imanuColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.CategColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.imodelColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.TaxpColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.locnColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.P2 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DtpEDate = New System.Windows.Forms.DateTimePicker()
        Me.p1 = New System.Windows.Forms.Panel()
        Me.CmbItem = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CmbSearch = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TxtSearch = New System.Windows.Forms.TextBox()
        Me.CmbFilter = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P2.SuspendLayout()
        Me.p1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dg
        '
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
        Me.dg.Location = New System.Drawing.Point(14, 77)
        Me.dg.Name = "dg"
        Me.dg.ParentRowsBackColor = System.Drawing.Color.DarkGray
        Me.dg.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dg.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dg.SelectionForeColor = System.Drawing.Color.White
        Me.dg.Size = New System.Drawing.Size(961, 438)
        Me.dg.TabIndex = 126
        '
        'stkanaStyle1
        '
        Me.stkanaStyle1.DataGrid = Me.dg
        Me.stkanaStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.stkicode, Me.stkiname, Me.stkimodel, Me.stpIPack, Me.stkimanu, Me.stkibatch, Me.stocstock, Me.stkmrp, Me.stklocn, Me.stkicateg, Me.stkEDate})
        Me.stkanaStyle1.HeaderFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stkanaStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.stkanaStyle1.MappingName = "stkana"
        Me.stkanaStyle1.ReadOnly = True
        Me.stkanaStyle1.RowHeadersVisible = False
        '
        'stkicode
        '
        Me.stkicode.Format = ""
        Me.stkicode.FormatInfo = Nothing
        Me.stkicode.HeaderText = "Item Code"
        Me.stkicode.MappingName = "icode"
        Me.stkicode.NullText = ""
        Me.stkicode.Width = 75
        '
        'stkiname
        '
        Me.stkiname.Format = ""
        Me.stkiname.FormatInfo = Nothing
        Me.stkiname.HeaderText = "Item Description"
        Me.stkiname.MappingName = "iname"
        Me.stkiname.NullText = ""
        Me.stkiname.Width = 150
        '
        'stkimodel
        '
        Me.stkimodel.Format = ""
        Me.stkimodel.FormatInfo = Nothing
        Me.stkimodel.HeaderText = "Method"
        Me.stkimodel.MappingName = "imodel"
        Me.stkimodel.NullText = ""
        Me.stkimodel.Width = 150
        '
        'stpIPack
        '
        Me.stpIPack.Format = ""
        Me.stpIPack.FormatInfo = Nothing
        Me.stpIPack.HeaderText = "Pack"
        Me.stpIPack.MappingName = "ipack"
        Me.stpIPack.Width = 75
        '
        'stkimanu
        '
        Me.stkimanu.Format = ""
        Me.stkimanu.FormatInfo = Nothing
        Me.stkimanu.HeaderText = "Manufacture"
        Me.stkimanu.MappingName = "imanu"
        Me.stkimanu.NullText = ""
        Me.stkimanu.Width = 150
        '
        'stkibatch
        '
        Me.stkibatch.Format = ""
        Me.stkibatch.FormatInfo = Nothing
        Me.stkibatch.HeaderText = "Batch"
        Me.stkibatch.MappingName = "ibatch"
        Me.stkibatch.NullText = ""
        Me.stkibatch.Width = 75
        '
        'stocstock
        '
        Me.stocstock.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.stocstock.Format = ""
        Me.stocstock.FormatInfo = Nothing
        Me.stocstock.HeaderText = "Curr. Stock"
        Me.stocstock.MappingName = "cstock"
        Me.stocstock.NullText = ""
        Me.stocstock.Width = 75
        '
        'stkmrp
        '
        Me.stkmrp.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.stkmrp.Format = "##,###.00"
        Me.stkmrp.FormatInfo = Nothing
        Me.stkmrp.HeaderText = "M.R.P."
        Me.stkmrp.MappingName = "mrp"
        Me.stkmrp.NullText = ""
        Me.stkmrp.Width = 75
        '
        'stklocn
        '
        Me.stklocn.Format = ""
        Me.stklocn.FormatInfo = Nothing
        Me.stklocn.HeaderText = "Location"
        Me.stklocn.MappingName = "locn"
        Me.stklocn.NullText = ""
        Me.stklocn.Width = 75
        '
        'stkicateg
        '
        Me.stkicateg.Format = ""
        Me.stkicateg.FormatInfo = Nothing
        Me.stkicateg.HeaderText = "Category"
        Me.stkicateg.MappingName = "icateg"
        Me.stkicateg.NullText = ""
        Me.stkicateg.Width = 75
        '
        'stkEDate
        '
        Me.stkEDate.Format = "dd-MMM-yyyy"
        Me.stkEDate.FormatInfo = Nothing
        Me.stkEDate.HeaderText = "Exp. Date"
        Me.stkEDate.MappingName = "edate"
        Me.stkEDate.NullText = ""
        Me.stkEDate.Width = 75
        '
        'itemanastyle
        '
        Me.itemanastyle.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.itemanastyle.DataGrid = Me.dg
        Me.itemanastyle.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.ItemCodeC, Me.ItemNameColumn1, Me.imanuColumn1, Me.CategColumn1, Me.imodelColumn1, Me.TaxpColumn1, Me.locnColumn1})
        Me.itemanastyle.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.itemanastyle.MappingName = "itemana"
        Me.itemanastyle.ReadOnly = True
        Me.dg.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.stkanaStyle1, Me.itemanastyle})
        '
        'ItemCodeC
        '
        Me.ItemCodeC.Format = ""
        Me.ItemCodeC.FormatInfo = Nothing
        Me.ItemCodeC.HeaderText = "Item Code"
        Me.ItemCodeC.MappingName = "icode"
        Me.ItemCodeC.NullText = ""
        Me.ItemCodeC.Width = 75
        '
        'ItemNameColumn1
        '
        Me.ItemNameColumn1.Format = ""
        Me.ItemNameColumn1.FormatInfo = Nothing
        Me.ItemNameColumn1.HeaderText = "Item Name"
        Me.ItemNameColumn1.MappingName = "iname"
        Me.ItemNameColumn1.Width = 200
        '
        'imanuColumn1
        '
        Me.imanuColumn1.Format = ""
        Me.imanuColumn1.FormatInfo = Nothing
        Me.imanuColumn1.HeaderText = "Manufacturer"
        Me.imanuColumn1.MappingName = "imanu"
        Me.imanuColumn1.Width = 150
        '
        'CategColumn1
        '
        Me.CategColumn1.Format = ""
        Me.CategColumn1.FormatInfo = Nothing
        Me.CategColumn1.HeaderText = "Category"
        Me.CategColumn1.MappingName = "icateg"
        Me.CategColumn1.Width = 150
        '
        'imodelColumn1
        '
        Me.imodelColumn1.Format = ""
        Me.imodelColumn1.FormatInfo = Nothing
        Me.imodelColumn1.HeaderText = "Model"
        Me.imodelColumn1.MappingName = "imodel"
        Me.imodelColumn1.Width = 75
        '
        'TaxpColumn1
        '
        Me.TaxpColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.TaxpColumn1.Format = ""
        Me.TaxpColumn1.FormatInfo = Nothing
        Me.TaxpColumn1.HeaderText = "Tax %"
        Me.TaxpColumn1.MappingName = "taxp"
        Me.TaxpColumn1.Width = 75
        '
        'locnColumn1
        '
        Me.locnColumn1.Format = ""
        Me.locnColumn1.FormatInfo = Nothing
        Me.locnColumn1.HeaderText = "Location"
        Me.locnColumn1.MappingName = "locn"
        Me.locnColumn1.Width = 75
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(898, 521)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'P2
        '
        Me.P2.Controls.Add(Me.Button3)
        Me.P2.Controls.Add(Me.Label4)
        Me.P2.Controls.Add(Me.DtpEDate)
        Me.P2.Location = New System.Drawing.Point(14, 10)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(452, 28)
        Me.P2.TabIndex = 124
        Me.P2.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(355, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(86, 23)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Search"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(133, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Items Expired With in"
        '
        'DtpEDate
        '
        Me.DtpEDate.CustomFormat = "dd-MMM-yyyy"
        Me.DtpEDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpEDate.Location = New System.Drawing.Point(156, 5)
        Me.DtpEDate.Name = "DtpEDate"
        Me.DtpEDate.Size = New System.Drawing.Size(103, 20)
        Me.DtpEDate.TabIndex = 3
        Me.DtpEDate.Value = New Date(2001, 1, 1, 0, 50, 41, 861)
        '
        'p1
        '
        Me.p1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.p1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.p1.Controls.Add(Me.CmbItem)
        Me.p1.Controls.Add(Me.Label5)
        Me.p1.Controls.Add(Me.CmbSearch)
        Me.p1.Controls.Add(Me.Label6)
        Me.p1.Controls.Add(Me.Button4)
        Me.p1.Controls.Add(Me.TxtSearch)
        Me.p1.Controls.Add(Me.CmbFilter)
        Me.p1.Controls.Add(Me.Label8)
        Me.p1.Controls.Add(Me.Label9)
        Me.p1.Location = New System.Drawing.Point(17, 13)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(956, 58)
        Me.p1.TabIndex = 125
        '
        'CmbItem
        '
        Me.CmbItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbItem.FormattingEnabled = True
        Me.CmbItem.Location = New System.Drawing.Point(373, 29)
        Me.CmbItem.Name = "CmbItem"
        Me.CmbItem.Size = New System.Drawing.Size(184, 21)
        Me.CmbItem.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(300, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Filter Item"
        '
        'CmbSearch
        '
        Me.CmbSearch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSearch.FormattingEnabled = True
        Me.CmbSearch.Items.AddRange(New Object() {"Item Code", "Item Name"})
        Me.CmbSearch.Location = New System.Drawing.Point(93, 5)
        Me.CmbSearch.Name = "CmbSearch"
        Me.CmbSearch.Size = New System.Drawing.Size(158, 21)
        Me.CmbSearch.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(301, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Filter By"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(767, 26)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(109, 23)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "Refresh"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'TxtSearch
        '
        Me.TxtSearch.Location = New System.Drawing.Point(92, 31)
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.Size = New System.Drawing.Size(158, 20)
        Me.TxtSearch.TabIndex = 5
        '
        'CmbFilter
        '
        Me.CmbFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbFilter.FormattingEnabled = True
        Me.CmbFilter.Items.AddRange(New Object() {"Manufacturer", "Method", "Category", "Pack", "Supplier", "Locaton", "Tax Percentage"})
        Me.CmbFilter.Location = New System.Drawing.Point(373, 4)
        Me.CmbFilter.Name = "CmbFilter"
        Me.CmbFilter.Size = New System.Drawing.Size(184, 21)
        Me.CmbFilter.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Search By"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 36)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Search Text"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.S1
        Me.PictureBox1.Location = New System.Drawing.Point(856, 122)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(115, 29)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 122
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'FrmStkAna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(985, 548)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.P2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.dg)
        Me.Name = "FrmStkAna"
        Me.Text = "Stock Analysis"
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P2.ResumeLayout(False)
        Me.p1.ResumeLayout(False)
        Me.p1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dg As System.Windows.Forms.DataGrid
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents stkanaStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents stkicode As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents stkiname As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents stkimodel As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents stkimanu As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents stkicateg As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents stklocn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents stkibatch As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents stkmrp As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents stocstock As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents stkEDate As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents itemanastyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents ItemCodeC As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ItemNameColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents imanuColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents CategColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents imodelColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TaxpColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents locnColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents P2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DtpEDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents p1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CmbSearch As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TxtSearch As System.Windows.Forms.TextBox
    Friend WithEvents CmbFilter As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CmbItem As System.Windows.Forms.ComboBox
    Friend WithEvents stpIPack As System.Windows.Forms.DataGridTextBoxColumn
End Class
