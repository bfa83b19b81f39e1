<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRptView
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
        Me.RptView = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.RptSBill1 = New Bellerex.RptSBill
        Me.SuspendLayout()
        '
        'RptView
        '
        Me.RptView.ActiveViewIndex = -1
        Me.RptView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RptView.DisplayGroupTree = False
        Me.RptView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RptView.Location = New System.Drawing.Point(0, 0)
        Me.RptView.Name = "RptView"
        Me.RptView.SelectionFormula = ""
        Me.RptView.Size = New System.Drawing.Size(551, 499)
        Me.RptView.TabIndex = 0
        Me.RptView.TabStop = False
        Me.RptView.ViewTimeSelectionFormula = ""
        '
        'FrmRptView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(551, 499)
        Me.Controls.Add(Me.RptView)
        Me.Name = "FrmRptView"
        Me.Text = "RptView"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RptView As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents RptSBill1 As Bellerex.RptSBill
End Class
