<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSpalsh
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.LabTit = New System.Windows.Forms.Label
        Me.LabN = New System.Windows.Forms.Label
        Me.LabH = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LabRead = New System.Windows.Forms.Label
        Me.LabClose = New System.Windows.Forms.LinkLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LabDesc = New System.Windows.Forms.Label
        Me.LabPrd = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabTit
        '
        Me.LabTit.AutoSize = True
        Me.LabTit.BackColor = System.Drawing.Color.Transparent
        Me.LabTit.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTit.ForeColor = System.Drawing.Color.White
        Me.LabTit.Location = New System.Drawing.Point(68, 104)
        Me.LabTit.Name = "LabTit"
        Me.LabTit.Size = New System.Drawing.Size(51, 19)
        Me.LabTit.TabIndex = 1
        Me.LabTit.Text = "BIMS"
        '
        'LabN
        '
        Me.LabN.AutoSize = True
        Me.LabN.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabN.Location = New System.Drawing.Point(2, 20)
        Me.LabN.Name = "LabN"
        Me.LabN.Size = New System.Drawing.Size(135, 15)
        Me.LabN.TabIndex = 8
        Me.LabN.Text = "contact@samplesoft.example"
        '
        'LabH
        '
        Me.LabH.AutoSize = True
        Me.LabH.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabH.Location = New System.Drawing.Point(0, 3)
        Me.LabH.Name = "LabH"
        Me.LabH.Size = New System.Drawing.Size(167, 17)
        Me.LabH.TabIndex = 7
        Me.LabH.Text = "Sample Software Services, Lakeview"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.LabN)
        Me.Panel1.Controls.Add(Me.LabH)
        Me.Panel1.Location = New System.Drawing.Point(0, 150)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(389, 39)
        Me.Panel1.TabIndex = 9
        Me.Panel1.Visible = False
        '
        'LabRead
        '
        Me.LabRead.AutoSize = True
        Me.LabRead.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabRead.ForeColor = System.Drawing.Color.White
        Me.LabRead.Location = New System.Drawing.Point(2, 201)
        Me.LabRead.Name = "LabRead"
        Me.LabRead.Size = New System.Drawing.Size(42, 15)
        Me.LabRead.TabIndex = 12
        Me.LabRead.Text = "Label7"
        '
        'LabClose
        '
        Me.LabClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabClose.AutoSize = True
        Me.LabClose.BackColor = System.Drawing.Color.Transparent
        Me.LabClose.Location = New System.Drawing.Point(351, 189)
        Me.LabClose.Name = "LabClose"
        Me.LabClose.Size = New System.Drawing.Size(33, 13)
        Me.LabClose.TabIndex = 13
        Me.LabClose.TabStop = True
        Me.LabClose.Text = "Close"
        Me.LabClose.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 2000
        '
        'LabDesc
        '
        Me.LabDesc.BackColor = System.Drawing.Color.Transparent
        Me.LabDesc.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabDesc.ForeColor = System.Drawing.Color.White
        Me.LabDesc.Location = New System.Drawing.Point(69, 76)
        Me.LabDesc.Name = "LabDesc"
        Me.LabDesc.Size = New System.Drawing.Size(319, 28)
        Me.LabDesc.TabIndex = 14
        Me.LabDesc.Text = "Easy Billing && Inventory Management"
        Me.LabDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabPrd
        '
        Me.LabPrd.AutoSize = True
        Me.LabPrd.BackColor = System.Drawing.Color.Transparent
        Me.LabPrd.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabPrd.ForeColor = System.Drawing.Color.Blue
        Me.LabPrd.Location = New System.Drawing.Point(68, 54)
        Me.LabPrd.Name = "LabPrd"
        Me.LabPrd.Size = New System.Drawing.Size(55, 21)
        Me.LabPrd.TabIndex = 15
        Me.LabPrd.Text = "BIMS"
        Me.LabPrd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.Shopping
        Me.PictureBox2.Location = New System.Drawing.Point(25, 54)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(37, 48)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = My.Resources.Resources.S2
        Me.PictureBox1.Location = New System.Drawing.Point(449, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(135, 41)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'FrmSpalsh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(388, 204)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabTit)
        Me.Controls.Add(Me.LabPrd)
        Me.Controls.Add(Me.LabDesc)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LabClose)
        Me.Controls.Add(Me.LabRead)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.Color.Red
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSpalsh"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabTit As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabN As System.Windows.Forms.Label
    Friend WithEvents LabH As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LabRead As System.Windows.Forms.Label
    Friend WithEvents LabClose As System.Windows.Forms.LinkLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LabDesc As System.Windows.Forms.Label
    Friend WithEvents LabPrd As System.Windows.Forms.Label
End Class
