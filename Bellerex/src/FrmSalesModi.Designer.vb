<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSalesModi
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtBillNo = New CtrlLib.NumText
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.DtpBDate = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxtSCode = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxtSName = New System.Windows.Forms.Label
        Me.dg = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.dgcsSlno = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsICode = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsIName = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsbatchid = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsmrp = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsQty = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcsTotal = New System.Windows.Forms.DataGridTextBoxColumn
        Me.aa = New System.Windows.Forms.Label
        Me.TxtGTot = New System.Windows.Forms.Label
        Me.BtnDelB = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(11, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Bill No"
        '
        'TxtBillNo
        '
        Me.TxtBillNo.ContentType = CtrlLib.TextType.AllCharacters
        Me.TxtBillNo.FocusColor = System.Drawing.Color.Empty
        Me.TxtBillNo.ForeColor = System.Drawing.Color.Black
        Me.TxtBillNo.GetKeyPress = True
        Me.TxtBillNo.Location = New System.Drawing.Point(89, 30)
        Me.TxtBillNo.Name = "TxtBillNo"
        Me.TxtBillNo.NextControl = Nothing
        Me.TxtBillNo.Size = New System.Drawing.Size(92, 22)
        Me.TxtBillNo.TabIndex = 1
        Me.TxtBillNo.TextChangeMessage = Nothing
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(187, 29)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(62, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Search"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(11, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Bill Date"
        '
        'DtpBDate
        '
        Me.DtpBDate.BackColor = System.Drawing.Color.White
        Me.DtpBDate.ForeColor = System.Drawing.Color.Black
        Me.DtpBDate.Location = New System.Drawing.Point(89, 66)
        Me.DtpBDate.Name = "DtpBDate"
        Me.DtpBDate.Size = New System.Drawing.Size(160, 19)
        Me.DtpBDate.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(300, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Customer Code"
        '
        'TxtSCode
        '
        Me.TxtSCode.BackColor = System.Drawing.Color.White
        Me.TxtSCode.ForeColor = System.Drawing.Color.Black
        Me.TxtSCode.Location = New System.Drawing.Point(406, 30)
        Me.TxtSCode.Name = "TxtSCode"
        Me.TxtSCode.Size = New System.Drawing.Size(113, 19)
        Me.TxtSCode.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(300, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Customer Name"
        '
        'TxtSName
        '
        Me.TxtSName.BackColor = System.Drawing.Color.White
        Me.TxtSName.ForeColor = System.Drawing.Color.Black
        Me.TxtSName.Location = New System.Drawing.Point(406, 66)
        Me.TxtSName.Name = "TxtSName"
        Me.TxtSName.Size = New System.Drawing.Size(300, 19)
        Me.TxtSName.TabIndex = 8
        '
        'dg
        '
        Me.dg.CaptionVisible = False
        Me.dg.DataMember = ""
        Me.dg.Location = New System.Drawing.Point(12, 100)
        Me.dg.Name = "dg"
        Me.dg.ReadOnly = True
        Me.dg.Size = New System.Drawing.Size(694, 227)
        Me.dg.TabIndex = 9
        Me.dg.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.DataGrid = Me.dg
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.dgcsSlno, Me.dgcsICode, Me.dgcsIName, Me.dgcsbatchid, Me.dgcsmrp, Me.dgcsQty, Me.dgcsTotal})
        Me.DataGridTableStyle1.MappingName = "purch"
        Me.DataGridTableStyle1.ReadOnly = True
        '
        'dgcsSlno
        '
        Me.dgcsSlno.HeaderText = "Sl. No."
        Me.dgcsSlno.MappingName = "slno"
        Me.dgcsSlno.Width = 40
        '
        'dgcsICode
        '
        Me.dgcsICode.HeaderText = "Item Code"
        Me.dgcsICode.MappingName = "icode"
        Me.dgcsICode.Width = 80
        '
        'dgcsIName
        '
        Me.dgcsIName.HeaderText = "Item Description"
        Me.dgcsIName.MappingName = "iname"
        Me.dgcsIName.Width = 180
        '
        'dgcsbatchid
        '
        Me.dgcsbatchid.HeaderText = "Batch ID"
        Me.dgcsbatchid.MappingName = "batch"
        Me.dgcsbatchid.Width = 90
        '
        'dgcsmrp
        '
        Me.dgcsmrp.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsmrp.HeaderText = "Rate"
        Me.dgcsmrp.MappingName = "mrp"
        Me.dgcsmrp.Width = 80
        '
        'dgcsQty
        '
        Me.dgcsQty.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsQty.HeaderText = "Qty"
        Me.dgcsQty.MappingName = "qty"
        Me.dgcsQty.Width = 60
        '
        'dgcsTotal
        '
        Me.dgcsTotal.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.dgcsTotal.HeaderText = "Total"
        Me.dgcsTotal.MappingName = "total"
        Me.dgcsTotal.Width = 90
        '
        'aa
        '
        Me.aa.Location = New System.Drawing.Point(12, 351)
        Me.aa.Name = "aa"
        Me.aa.Size = New System.Drawing.Size(50, 16)
        Me.aa.TabIndex = 10
        Me.aa.Text = "Total "
        '
        'TxtGTot
        '
        Me.TxtGTot.BackColor = System.Drawing.Color.White
        Me.TxtGTot.ForeColor = System.Drawing.Color.Black
        Me.TxtGTot.Location = New System.Drawing.Point(66, 347)
        Me.TxtGTot.Name = "TxtGTot"
        Me.TxtGTot.Size = New System.Drawing.Size(92, 21)
        Me.TxtGTot.TabIndex = 11
        Me.TxtGTot.Text = "0"
        '
        'BtnDelB
        '
        Me.BtnDelB.ForeColor = System.Drawing.Color.Black
        Me.BtnDelB.Location = New System.Drawing.Point(541, 343)
        Me.BtnDelB.Name = "BtnDelB"
        Me.BtnDelB.Size = New System.Drawing.Size(80, 25)
        Me.BtnDelB.TabIndex = 12
        Me.BtnDelB.Text = "Delete Bill"
        '
        'Button7
        '
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(626, 343)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 25)
        Me.Button7.TabIndex = 13
        Me.Button7.Text = "Close"
        '
        'FrmSalesModi
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.IndianRed
        Me.ClientSize = New System.Drawing.Size(718, 383)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtBillNo)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DtpBDate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtSCode)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtSName)
        Me.Controls.Add(Me.dg)
        Me.Controls.Add(Me.aa)
        Me.Controls.Add(Me.TxtGTot)
        Me.Controls.Add(Me.BtnDelB)
        Me.Controls.Add(Me.Button7)
        Me.ForeColor = System.Drawing.Color.Khaki
        Me.MaximizeBox = False
        Me.Name = "FrmSalesModi"
        Me.Text = "Delete Sales"
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtBillNo As CtrlLib.NumText
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DtpBDate As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtSCode As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtSName As System.Windows.Forms.Label
    Friend WithEvents dg As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents dgcsSlno As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsICode As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsIName As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsbatchid As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsmrp As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsQty As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsTotal As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents aa As System.Windows.Forms.Label
    Friend WithEvents TxtGTot As System.Windows.Forms.Label
    Friend WithEvents BtnDelB As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
