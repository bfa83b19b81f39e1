<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSupplierManager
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSupplierManager))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.HelpStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pb = New System.Windows.Forms.ToolStripProgressBar()
        Me.CountStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CmbSort = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TxtFilter = New System.Windows.Forms.TextBox()
        Me.CmbFilter = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.v1 = New System.Windows.Forms.ListView()
        Me.CSuppCode = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CSuppName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CSuppPlace = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CSuppPhone = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CCPers = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CCPhone = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.NewButton1 = New System.Windows.Forms.ToolStripButton()
        Me.EditButton2 = New System.Windows.Forms.ToolStripButton()
        Me.CloneButton8 = New System.Windows.Forms.ToolStripButton()
        Me.DeleteButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseButton7 = New System.Windows.Forms.ToolStripButton()
        Me.HelpButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpStatusLabel1, Me.pb, Me.CountStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 400)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(799, 22)
        Me.StatusStrip1.TabIndex = 9
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'HelpStatusLabel1
        '
        Me.HelpStatusLabel1.Name = "HelpStatusLabel1"
        Me.HelpStatusLabel1.Size = New System.Drawing.Size(341, 17)
        Me.HelpStatusLabel1.Spring = True
        Me.HelpStatusLabel1.Text = "Product Manager "
        '
        'pb
        '
        Me.pb.ForeColor = System.Drawing.Color.Maroon
        Me.pb.Name = "pb"
        Me.pb.Size = New System.Drawing.Size(100, 16)
        Me.pb.Step = 1
        Me.pb.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'CountStatusLabel1
        '
        Me.CountStatusLabel1.Name = "CountStatusLabel1"
        Me.CountStatusLabel1.Size = New System.Drawing.Size(341, 17)
        Me.CountStatusLabel1.Spring = True
        Me.CountStatusLabel1.Text = "Total Products : 0"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "BMP.BMP")
        Me.ImageList1.Images.SetKeyName(1, "DOC.BMP")
        Me.ImageList1.Images.SetKeyName(2, "EXPLORER.BMP")
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.CmbSort)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.TxtFilter)
        Me.Panel2.Controls.Add(Me.CmbFilter)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(2, 51)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(781, 38)
        Me.Panel2.TabIndex = 7
        '
        'CmbSort
        '
        Me.CmbSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSort.FormattingEnabled = True
        Me.CmbSort.Items.AddRange(New Object() {"Code", "Name", "Place", "Phone"})
        Me.CmbSort.Location = New System.Drawing.Point(579, 8)
        Me.CmbSort.Name = "CmbSort"
        Me.CmbSort.Size = New System.Drawing.Size(82, 21)
        Me.CmbSort.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(529, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Sort On"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(667, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(109, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Refresh"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TxtFilter
        '
        Me.TxtFilter.Location = New System.Drawing.Point(314, 9)
        Me.TxtFilter.Name = "TxtFilter"
        Me.TxtFilter.Size = New System.Drawing.Size(185, 20)
        Me.TxtFilter.TabIndex = 5
        '
        'CmbFilter
        '
        Me.CmbFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbFilter.FormattingEnabled = True
        Me.CmbFilter.Items.AddRange(New Object() {"Code", "Name", "Place", "Phone"})
        Me.CmbFilter.Location = New System.Drawing.Point(62, 8)
        Me.CmbFilter.Name = "CmbFilter"
        Me.CmbFilter.Size = New System.Drawing.Size(141, 21)
        Me.CmbFilter.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Filter By"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(231, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Enter Filter Text"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.v1)
        Me.Panel1.Location = New System.Drawing.Point(5, 96)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(783, 299)
        Me.Panel1.TabIndex = 5
        '
        'v1
        '
        Me.v1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.v1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.v1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CSuppCode, Me.CSuppName, Me.CSuppPlace, Me.CSuppPhone, Me.CCPers, Me.CCPhone})
        Me.v1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.v1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v1.FullRowSelect = True
        Me.v1.GridLines = True
        Me.v1.Location = New System.Drawing.Point(0, 0)
        Me.v1.Name = "v1"
        Me.v1.Size = New System.Drawing.Size(783, 299)
        Me.v1.TabIndex = 0
        Me.v1.UseCompatibleStateImageBehavior = False
        Me.v1.View = System.Windows.Forms.View.Details
        '
        'CSuppCode
        '
        Me.CSuppCode.Text = "Code"
        Me.CSuppCode.Width = 100
        '
        'CSuppName
        '
        Me.CSuppName.Text = "Name"
        Me.CSuppName.Width = 300
        '
        'CSuppPlace
        '
        Me.CSuppPlace.Text = "Place"
        Me.CSuppPlace.Width = 150
        '
        'CSuppPhone
        '
        Me.CSuppPhone.Text = "Phone"
        Me.CSuppPhone.Width = 150
        '
        'CCPers
        '
        Me.CCPers.Text = "Contact Person"
        Me.CCPers.Width = 150
        '
        'CCPhone
        '
        Me.CCPhone.Text = "Contact Person's Phone"
        Me.CCPhone.Width = 150
        '
        'NewButton1
        '
        Me.NewButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewButton1.Image = My.Resources.Resources.note02
        Me.NewButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewButton1.Name = "NewButton1"
        Me.NewButton1.Size = New System.Drawing.Size(23, 22)
        Me.NewButton1.Text = "New"
        '
        'EditButton2
        '
        Me.EditButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EditButton2.Image = My.Resources.Resources.author
        Me.EditButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EditButton2.Name = "EditButton2"
        Me.EditButton2.Size = New System.Drawing.Size(23, 22)
        Me.EditButton2.Text = "Edit"
        '
        'CloneButton8
        '
        Me.CloneButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CloneButton8.Image = My.Resources.Resources.backup
        Me.CloneButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloneButton8.Name = "CloneButton8"
        Me.CloneButton8.Size = New System.Drawing.Size(23, 22)
        Me.CloneButton8.Text = "Clone"
        '
        'DeleteButton3
        '
        Me.DeleteButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButton3.Image = My.Resources.Resources.trash
        Me.DeleteButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteButton3.Name = "DeleteButton3"
        Me.DeleteButton3.Size = New System.Drawing.Size(23, 22)
        Me.DeleteButton3.Text = "Delete"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 43)
        '
        'PrintButton5
        '
        Me.PrintButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintButton5.Image = My.Resources.Resources.printr02
        Me.PrintButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintButton5.Name = "PrintButton5"
        Me.PrintButton5.Size = New System.Drawing.Size(23, 22)
        Me.PrintButton5.Text = "Print"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 43)
        '
        'CloseButton7
        '
        Me.CloseButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CloseButton7.Image = My.Resources.Resources.door2
        Me.CloseButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseButton7.Name = "CloseButton7"
        Me.CloseButton7.Size = New System.Drawing.Size(23, 22)
        Me.CloseButton7.Text = "Close"
        '
        'HelpButton1
        '
        Me.HelpButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpButton1.Image = My.Resources.Resources.qmark
        Me.HelpButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpButton1.Name = "HelpButton1"
        Me.HelpButton1.Size = New System.Drawing.Size(23, 22)
        Me.HelpButton1.Text = "ToolStripButton1"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewButton1, Me.EditButton2, Me.CloneButton8, Me.DeleteButton3, Me.ToolStripSeparator4, Me.PrintButton5, Me.ToolStripSeparator5, Me.CloseButton7, Me.HelpButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(799, 25)
        Me.ToolStrip1.TabIndex = 6
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'frmSupplierManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 422)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmSupplierManager"
        Me.Text = "Supplier Manager"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents HelpStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pb As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents CountStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmbSort As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TxtFilter As System.Windows.Forms.TextBox
    Friend WithEvents CmbFilter As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents v1 As System.Windows.Forms.ListView
    Friend WithEvents CSuppCode As System.Windows.Forms.ColumnHeader
    Friend WithEvents CSuppName As System.Windows.Forms.ColumnHeader
    Friend WithEvents CSuppPlace As System.Windows.Forms.ColumnHeader
    Friend WithEvents CSuppPhone As System.Windows.Forms.ColumnHeader
    Friend WithEvents NewButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CloneButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents CCPers As System.Windows.Forms.ColumnHeader
    Friend WithEvents CCPhone As System.Windows.Forms.ColumnHeader

End Class
