<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.Status1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.MnuSysAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LogOffToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuUserSett = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.SuppliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SupplierPaymentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.NetDueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BillWiseNetDueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreditStatementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator
        Me.PaymentDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MPurchase = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuPchEntry = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuPchModify = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuPBillSumm = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuPItemSumm = New System.Windows.Forms.ToolStripMenuItem
        Me.StockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuStockEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.StockAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProductsAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExpiredProductListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.RegisterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ReceiptsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.NetDueToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DebitDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreditStatementToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator
        Me.ReceiptDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuGenSales = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuBilling = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuSDelBill = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuBSumm = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuGenSalesSumm = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuISalesSumm = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuProfitStmt = New System.Windows.Forms.ToolStripMenuItem
        Me.SystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Status1
        '
        Me.Status1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.Status1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Status1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Status1.Name = "Status1"
        Me.Status1.Size = New System.Drawing.Size(63, 17)
        Me.Status1.Text = "User : Xxxx"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Status1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 430)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(713, 22)
        Me.StatusStrip1.TabIndex = 8
        '
        'MnuSysAbout
        '
        Me.MnuSysAbout.Name = "MnuSysAbout"
        Me.MnuSysAbout.Size = New System.Drawing.Size(152, 22)
        Me.MnuSysAbout.Text = "About"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'LogOffToolStripMenuItem1
        '
        Me.LogOffToolStripMenuItem1.Name = "LogOffToolStripMenuItem1"
        Me.LogOffToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.LogOffToolStripMenuItem1.Text = "Log Off"
        '
        'MnuUserSett
        '
        Me.MnuUserSett.Name = "MnuUserSett"
        Me.MnuUserSett.Size = New System.Drawing.Size(152, 22)
        Me.MnuUserSett.Text = "User Settings"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(726, 93)
        Me.Panel1.TabIndex = 4
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Gainsboro
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.MPurchase, Me.StockToolStripMenuItem, Me.ToolStripMenuItem6, Me.SalesToolStripMenuItem, Me.SystemToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(713, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip2"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SuppliersToolStripMenuItem, Me.SupplierPaymentsToolStripMenuItem, Me.ToolStripMenuItem2, Me.NetDueToolStripMenuItem, Me.BillWiseNetDueToolStripMenuItem, Me.CreditStatementToolStripMenuItem, Me.ToolStripMenuItem8, Me.PaymentDetailsToolStripMenuItem})
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(57, 20)
        Me.ToolStripMenuItem5.Text = "Supplier"
        '
        'SuppliersToolStripMenuItem
        '
        Me.SuppliersToolStripMenuItem.Name = "SuppliersToolStripMenuItem"
        Me.SuppliersToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.SuppliersToolStripMenuItem.Text = "Register"
        '
        'SupplierPaymentsToolStripMenuItem
        '
        Me.SupplierPaymentsToolStripMenuItem.Name = "SupplierPaymentsToolStripMenuItem"
        Me.SupplierPaymentsToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.SupplierPaymentsToolStripMenuItem.Text = "Payments"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(196, 6)
        '
        'NetDueToolStripMenuItem
        '
        Me.NetDueToolStripMenuItem.Name = "NetDueToolStripMenuItem"
        Me.NetDueToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.NetDueToolStripMenuItem.Text = "Net Credit"
        '
        'BillWiseNetDueToolStripMenuItem
        '
        Me.BillWiseNetDueToolStripMenuItem.Name = "BillWiseNetDueToolStripMenuItem"
        Me.BillWiseNetDueToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.BillWiseNetDueToolStripMenuItem.Text = "Date wise Credit Details"
        '
        'CreditStatementToolStripMenuItem
        '
        Me.CreditStatementToolStripMenuItem.Name = "CreditStatementToolStripMenuItem"
        Me.CreditStatementToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.CreditStatementToolStripMenuItem.Text = "Credit Statement"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(196, 6)
        '
        'PaymentDetailsToolStripMenuItem
        '
        Me.PaymentDetailsToolStripMenuItem.Name = "PaymentDetailsToolStripMenuItem"
        Me.PaymentDetailsToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.PaymentDetailsToolStripMenuItem.Text = "Payment Details"
        '
        'MPurchase
        '
        Me.MPurchase.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuPchEntry, Me.MnuPchModify, Me.ToolStripSeparator2, Me.MnuPBillSumm, Me.MnuPItemSumm})
        Me.MPurchase.Name = "MPurchase"
        Me.MPurchase.Size = New System.Drawing.Size(63, 20)
        Me.MPurchase.Text = "&Purchase"
        '
        'MnuPchEntry
        '
        Me.MnuPchEntry.Name = "MnuPchEntry"
        Me.MnuPchEntry.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.MnuPchEntry.Size = New System.Drawing.Size(154, 22)
        Me.MnuPchEntry.Text = "&Entry"
        '
        'MnuPchModify
        '
        Me.MnuPchModify.BackColor = System.Drawing.SystemColors.Control
        Me.MnuPchModify.Name = "MnuPchModify"
        Me.MnuPchModify.Size = New System.Drawing.Size(154, 22)
        Me.MnuPchModify.Text = "&Modify"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(151, 6)
        '
        'MnuPBillSumm
        '
        Me.MnuPBillSumm.Name = "MnuPBillSumm"
        Me.MnuPBillSumm.Size = New System.Drawing.Size(154, 22)
        Me.MnuPBillSumm.Text = "Bill Summery"
        '
        'MnuPItemSumm
        '
        Me.MnuPItemSumm.Name = "MnuPItemSumm"
        Me.MnuPItemSumm.Size = New System.Drawing.Size(154, 22)
        Me.MnuPItemSumm.Text = "Item Summery"
        '
        'StockToolStripMenuItem
        '
        Me.StockToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuStockEdit, Me.ToolStripMenuItem3, Me.ToolStripSeparator3, Me.StockAnalysisToolStripMenuItem, Me.ProductsAnalysisToolStripMenuItem, Me.ToolStripMenuItem1, Me.ExpiredProductListToolStripMenuItem})
        Me.StockToolStripMenuItem.Name = "StockToolStripMenuItem"
        Me.StockToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.StockToolStripMenuItem.Text = "Stock  "
        '
        'MnuStockEdit
        '
        Me.MnuStockEdit.Name = "MnuStockEdit"
        Me.MnuStockEdit.Size = New System.Drawing.Size(202, 22)
        Me.MnuStockEdit.Text = "Stock Edit"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(202, 22)
        Me.ToolStripMenuItem3.Text = "Product Register"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(199, 6)
        '
        'StockAnalysisToolStripMenuItem
        '
        Me.StockAnalysisToolStripMenuItem.Name = "StockAnalysisToolStripMenuItem"
        Me.StockAnalysisToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.StockAnalysisToolStripMenuItem.Text = "Batch wise stock"
        '
        'ProductsAnalysisToolStripMenuItem
        '
        Me.ProductsAnalysisToolStripMenuItem.Name = "ProductsAnalysisToolStripMenuItem"
        Me.ProductsAnalysisToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ProductsAnalysisToolStripMenuItem.Text = "Net stock (Product wise)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(199, 6)
        '
        'ExpiredProductListToolStripMenuItem
        '
        Me.ExpiredProductListToolStripMenuItem.Name = "ExpiredProductListToolStripMenuItem"
        Me.ExpiredProductListToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ExpiredProductListToolStripMenuItem.Text = "Expired Product List"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegisterToolStripMenuItem1, Me.ReceiptsToolStripMenuItem, Me.ToolStripSeparator1, Me.NetDueToolStripMenuItem1, Me.DebitDetailsToolStripMenuItem, Me.CreditStatementToolStripMenuItem1, Me.ToolStripMenuItem7, Me.ReceiptDetailsToolStripMenuItem})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(65, 20)
        Me.ToolStripMenuItem6.Text = "Customer"
        '
        'RegisterToolStripMenuItem1
        '
        Me.RegisterToolStripMenuItem1.Name = "RegisterToolStripMenuItem1"
        Me.RegisterToolStripMenuItem1.Size = New System.Drawing.Size(199, 22)
        Me.RegisterToolStripMenuItem1.Text = "Register"
        '
        'ReceiptsToolStripMenuItem
        '
        Me.ReceiptsToolStripMenuItem.Name = "ReceiptsToolStripMenuItem"
        Me.ReceiptsToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ReceiptsToolStripMenuItem.Text = "Receipts"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(196, 6)
        '
        'NetDueToolStripMenuItem1
        '
        Me.NetDueToolStripMenuItem1.Name = "NetDueToolStripMenuItem1"
        Me.NetDueToolStripMenuItem1.Size = New System.Drawing.Size(199, 22)
        Me.NetDueToolStripMenuItem1.Text = "Net Credit"
        '
        'DebitDetailsToolStripMenuItem
        '
        Me.DebitDetailsToolStripMenuItem.Name = "DebitDetailsToolStripMenuItem"
        Me.DebitDetailsToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.DebitDetailsToolStripMenuItem.Text = "Date wise Credit Details"
        '
        'CreditStatementToolStripMenuItem1
        '
        Me.CreditStatementToolStripMenuItem1.Name = "CreditStatementToolStripMenuItem1"
        Me.CreditStatementToolStripMenuItem1.Size = New System.Drawing.Size(199, 22)
        Me.CreditStatementToolStripMenuItem1.Text = "Credit Statement"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(196, 6)
        '
        'ReceiptDetailsToolStripMenuItem
        '
        Me.ReceiptDetailsToolStripMenuItem.Name = "ReceiptDetailsToolStripMenuItem"
        Me.ReceiptDetailsToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ReceiptDetailsToolStripMenuItem.Text = "Receipt Details"
        '
        'SalesToolStripMenuItem
        '
        Me.SalesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuGenSales, Me.MnuBilling, Me.MnuSDelBill, Me.ToolStripSeparator5, Me.MnuBSumm, Me.MnuGenSalesSumm, Me.ToolStripSeparator7, Me.MnuISalesSumm, Me.MnuProfitStmt})
        Me.SalesToolStripMenuItem.Name = "SalesToolStripMenuItem"
        Me.SalesToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.SalesToolStripMenuItem.Text = "Sales   "
        '
        'MnuGenSales
        '
        Me.MnuGenSales.Name = "MnuGenSales"
        Me.MnuGenSales.Size = New System.Drawing.Size(183, 22)
        Me.MnuGenSales.Text = "General"
        Me.MnuGenSales.Visible = False
        '
        'MnuBilling
        '
        Me.MnuBilling.Name = "MnuBilling"
        Me.MnuBilling.Size = New System.Drawing.Size(183, 22)
        Me.MnuBilling.Text = "Billing"
        '
        'MnuSDelBill
        '
        Me.MnuSDelBill.Name = "MnuSDelBill"
        Me.MnuSDelBill.Size = New System.Drawing.Size(183, 22)
        Me.MnuSDelBill.Text = "Delete Sales"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(180, 6)
        '
        'MnuBSumm
        '
        Me.MnuBSumm.Name = "MnuBSumm"
        Me.MnuBSumm.Size = New System.Drawing.Size(183, 22)
        Me.MnuBSumm.Text = "Sales Bill Summary"
        '
        'MnuGenSalesSumm
        '
        Me.MnuGenSalesSumm.Name = "MnuGenSalesSumm"
        Me.MnuGenSalesSumm.Size = New System.Drawing.Size(183, 22)
        Me.MnuGenSalesSumm.Text = "Gen: Sales Summary"
        Me.MnuGenSalesSumm.Visible = False
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(180, 6)
        '
        'MnuISalesSumm
        '
        Me.MnuISalesSumm.Name = "MnuISalesSumm"
        Me.MnuISalesSumm.Size = New System.Drawing.Size(183, 22)
        Me.MnuISalesSumm.Text = "Item Summery"
        '
        'MnuProfitStmt
        '
        Me.MnuProfitStmt.Name = "MnuProfitStmt"
        Me.MnuProfitStmt.Size = New System.Drawing.Size(183, 22)
        Me.MnuProfitStmt.Text = "Profit Statement"
        '
        'SystemToolStripMenuItem
        '
        Me.SystemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuUserSett, Me.MnuSysAbout, Me.LogOffToolStripMenuItem1, Me.ExitToolStripMenuItem})
        Me.SystemToolStripMenuItem.Name = "SystemToolStripMenuItem"
        Me.SystemToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.SystemToolStripMenuItem.Text = "System"
        '
        'FrmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(713, 452)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FrmMain"
        Me.Text = "Main"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Status1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents MnuSysAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogOffToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuUserSett As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MPurchase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuPchEntry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuPchModify As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuPBillSumm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuPItemSumm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StockAnalysisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuGenSales As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuBilling As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuSDelBill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuBSumm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuGenSalesSumm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuISalesSumm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuProfitStmt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuStockEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductsAnalysisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExpiredProductListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuppliersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupplierPaymentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NetDueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiptsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NetDueToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BillWiseNetDueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DebitDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreditStatementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PaymentDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreditStatementToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReceiptDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
