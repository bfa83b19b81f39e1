<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBills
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.L1 = New System.Windows.Forms.Label
        Me.TxtSCode = New CtrlLib.NumText
        Me.BtnSearch = New System.Windows.Forms.Button
        Me.L2 = New System.Windows.Forms.Label
        Me.TxtSName = New System.Windows.Forms.Label
        Me.dg = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.dgcsBillNo = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsBDate = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsTAmt = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsPAmt = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsBAmt = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxtAmt = New CtrlLib.NumText
        Me.BtnSave = New System.Windows.Forms.Button
        Me.BtnClose = New System.Windows.Forms.Button
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L1
        '
        Me.L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.Location = New System.Drawing.Point(12, 15)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(110, 16)
        Me.L1.TabIndex = 0
        Me.L1.Text = "Code :"
        '
        'TxtSCode
        '
        Me.TxtSCode.ContentType = CtrlLib.TextType.AllCharacters
        Me.TxtSCode.FocusColor = System.Drawing.Color.Empty
        Me.TxtSCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSCode.ForeColor = System.Drawing.Color.Black
        Me.TxtSCode.GetKeyPress = False
        Me.TxtSCode.Location = New System.Drawing.Point(125, 12)
        Me.TxtSCode.Name = "TxtSCode"
        Me.TxtSCode.NextControl = Nothing
        Me.TxtSCode.Size = New System.Drawing.Size(113, 22)
        Me.TxtSCode.TabIndex = 1
        Me.TxtSCode.TextChangeMessage = Nothing
        '
        'BtnSearch
        '
        Me.BtnSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSearch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnSearch.Location = New System.Drawing.Point(241, 12)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(30, 22)
        Me.BtnSearch.TabIndex = 2
        Me.BtnSearch.Text = "..."
        Me.BtnSearch.UseVisualStyleBackColor = False
        '
        'L2
        '
        Me.L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.Location = New System.Drawing.Point(285, 15)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(110, 16)
        Me.L2.TabIndex = 3
        Me.L2.Text = "Name :"
        '
        'TxtSName
        '
        Me.TxtSName.BackColor = System.Drawing.Color.White
        Me.TxtSName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSName.ForeColor = System.Drawing.Color.Black
        Me.TxtSName.Location = New System.Drawing.Point(398, 13)
        Me.TxtSName.Name = "TxtSName"
        Me.TxtSName.Size = New System.Drawing.Size(250, 19)
        Me.TxtSName.TabIndex = 4
        Me.TxtSName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dg
        '
        Me.dg.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.dg.BackColor = System.Drawing.Color.OldLace
        Me.dg.BackgroundColor = System.Drawing.Color.Silver
        Me.dg.CaptionVisible = False
        Me.dg.DataMember = ""
        Me.dg.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dg.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.dg.HeaderForeColor = System.Drawing.Color.SaddleBrown
        Me.dg.Location = New System.Drawing.Point(12, 45)
        Me.dg.Name = "dg"
        Me.dg.ReadOnly = True
        Me.dg.Size = New System.Drawing.Size(636, 220)
        Me.dg.TabIndex = 5
        Me.dg.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.DataGrid = Me.dg
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.dgcsBillNo, Me.dgcsBDate, Me.dgcsTAmt, Me.dgcsPAmt, Me.dgcsBAmt})
        Me.DataGridTableStyle1.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "bills"
        Me.DataGridTableStyle1.ReadOnly = True
        Me.DataGridTableStyle1.RowHeaderWidth = 20
        '
        'dgcsBillNo
        '
        Me.dgcsBillNo.Format = ""
        Me.dgcsBillNo.FormatInfo = Nothing
        Me.dgcsBillNo.HeaderText = "Bill No"
        Me.dgcsBillNo.MappingName = "billno"
        Me.dgcsBillNo.Width = 120
        '
        'dgcsBDate
        '
        Me.dgcsBDate.Format = "dd-MMM-yyyy"
        Me.dgcsBDate.FormatInfo = Nothing
        Me.dgcsBDate.HeaderText = "Bill Date"
        Me.dgcsBDate.MappingName = "bdate"
        Me.dgcsBDate.Width = 110
        '
        'dgcsTAmt
        '
        Me.dgcsTAmt.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsTAmt.Format = "##,###.00"
        Me.dgcsTAmt.FormatInfo = Nothing
        Me.dgcsTAmt.HeaderText = "Total"
        Me.dgcsTAmt.MappingName = "tamt"
        Me.dgcsTAmt.Width = 110
        '
        'dgcsPAmt
        '
        Me.dgcsPAmt.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsPAmt.Format = "##,###.00"
        Me.dgcsPAmt.FormatInfo = Nothing
        Me.dgcsPAmt.HeaderText = "Paid"
        Me.dgcsPAmt.MappingName = "pamt"
        Me.dgcsPAmt.Width = 110
        '
        'dgcsBAmt
        '
        Me.dgcsBAmt.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsBAmt.Format = "##,###.00"
        Me.dgcsBAmt.FormatInfo = Nothing
        Me.dgcsBAmt.HeaderText = "Balance"
        Me.dgcsBAmt.MappingName = "bamt"
        Me.dgcsBAmt.Width = 110
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 283)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Amount :"
        '
        'TxtAmt
        '
        Me.TxtAmt.ContentType = CtrlLib.TextType.NumericOnly
        Me.TxtAmt.FocusColor = System.Drawing.Color.Empty
        Me.TxtAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAmt.ForeColor = System.Drawing.Color.Black
        Me.TxtAmt.GetKeyPress = True
        Me.TxtAmt.Location = New System.Drawing.Point(75, 280)
        Me.TxtAmt.Name = "TxtAmt"
        Me.TxtAmt.NextControl = Me.BtnSave
        Me.TxtAmt.Size = New System.Drawing.Size(97, 22)
        Me.TxtAmt.TabIndex = 7
        Me.TxtAmt.TextChangeMessage = Nothing
        '
        'BtnSave
        '
        Me.BtnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnSave.Location = New System.Drawing.Point(483, 278)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(80, 25)
        Me.BtnSave.TabIndex = 8
        Me.BtnSave.Text = "Save"
        Me.BtnSave.UseVisualStyleBackColor = False
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnClose.Location = New System.Drawing.Point(568, 278)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(80, 25)
        Me.BtnClose.TabIndex = 9
        Me.BtnClose.Text = "Close"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'FrmBills
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(660, 315)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.TxtAmt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dg)
        Me.Controls.Add(Me.TxtSName)
        Me.Controls.Add(Me.L2)
        Me.Controls.Add(Me.BtnSearch)
        Me.Controls.Add(Me.TxtSCode)
        Me.Controls.Add(Me.L1)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MaximizeBox = False
        Me.Name = "FrmBills"
        Me.Text = "Bills"
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents TxtSCode As CtrlLib.NumText
    Friend WithEvents BtnSearch As System.Windows.Forms.Button
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents TxtSName As System.Windows.Forms.Label
    Friend WithEvents dg As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents dgcsBillNo As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsBDate As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsTAmt As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsPAmt As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsBAmt As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtAmt As CtrlLib.NumText
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents BtnClose As System.Windows.Forms.Button
End Class
