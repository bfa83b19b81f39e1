''' <summary>
''' Main MDI window of the app: its menu handlers open entry and manager forms as child windows, and
''' its report handlers build a grid window from a database query. Entry forms go through showForm,
''' which brings an existing window to the front instead of opening a second one with the same type
''' and caption. Most date reports ask FrmInputBox for a start and end date, put fi.s1 and fi.s2
''' into the SQL as #…# date literals, load the result with getDataSet, and bind it to a FrmPurchV1
''' grid. Load sets up the title, status bar and menus for loginUser. Closing the window ends the
''' program, except during Log Off, which unhooks that handler first.
''' </summary>
Public Class FrmMain
    ''' <summary>
    ''' Compares f against each open MDI child by runtime type and by caption. If both match, the
    ''' existing child is activated and focused, and f is never shown. Otherwise f becomes a child
    ''' of this window and is shown. For example, two frmSupplierManager instances titled "Supplier
    ''' Manager" and "Customer Manager" count as different, so both can be open at once.
    ''' </summary>
    Public Sub showForm(ByVal f As Form)

        Dim i As Integer
        Dim found As Boolean = False
        Dim forms() As Form = MdiChildren
        ' With no open children the loop body never runs, so found stays False. When a match is
        ' found, Exit For leaves i on that child's index.
        For i = 0 To forms.Length - 1
            If forms(i).GetType Is f.GetType Then
                If forms(i).Text = f.Text Then
                    found = True
                    Exit For
                End If
            End If

        Next

        ' forms(i) is only valid here because the loop stopped on the match. After a full pass
        ' without a match, i equals forms.Length.
        If found = True Then
            f = Nothing
            forms(i).Activate() 'making Focus
            forms(i).Focus() 'Making Focus
            Exit Sub
        End If
        ' MdiParent must be set before Show so the form opens inside this window.
        f.MdiParent = Me
        f.Show()
    End Sub

    ''' <summary>
    ''' End stops the whole program at once. Every other open form closes with it, without its own
    ''' closing events.
    ''' </summary>
    Private Sub FrmMain_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    ''' <summary>
    ''' Caption text comes from the assembly's product name, and the status bar shows the global
    ''' userName. setupMenu then disables items according to loginUser.
    ''' </summary>
    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Text = My.Application.Info.ProductName
        Status1.Text = "User :  " & userName
        setupMenu()

    End Sub
    Private Sub PchEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuPchEntry.Click
        Dim F As New FrmPurch0
        showForm(F)
    End Sub

    Private Sub PchModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuPchModify.Click
        Dim f As New FrmPurch1
        showForm(f)
    End Sub

    Private Sub PBillSumm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuPBillSumm.Click
        ' showDateBox returns True only when the user confirms the dates; otherwise nothing is
        ' queried. BETWEEN includes both s1 and s2.
        Dim fi As New FrmInputBox("Select Date", "Select Starting  and Ending Date")
        fi.Owner = Me
        If fi.showDateBox("Select Date", "Select Starting and Ending date ") Then
            Dim ds As New DataSet
            ' Totals are summed per bill, and bamt is the unpaid balance. For example, two rows of
            ' one bill with tamt 100 and 50 and pamt 100 and 0 give tamt 150, pamt 100 and bamt
            ' 50.
            ds = getDataSet("select billno,bdate,scode,sname,sum(tamt) as tamt,sum(pamt) as pamt,sum(tamt-pamt) as bamt from purch_summ where bdate between #" & fi.s1 & "# and #" & fi.s2 & "# group by billno,bdate,scode,sname")
            ' The table is renamed so that DataMember can select it by name. The two strings must
            ' match.
            ds.Tables(0).TableName = "purch_summ"
            Dim F As New FrmPurchV1
            F.Owner = Me
            F.DataGrid1.DataSource = ds
            F.DataGrid1.DataMember = "purch_summ"
            F.DataGrid1.CaptionText = "Purchase Bill Summary between " & fi.s1 & " and " & fi.s2
            F.MdiParent = Me
            F.Width = 940
            F.Show()
        End If

    End Sub

    Private Sub PItemSumm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuPItemSumm.Click
        Dim fi As New FrmInputBox("Select Date", "Select Starting  and Ending Date")
        fi.Owner = Me
        If fi.showDateBox("Select Date", "Select Starting and Ending date ") Then
            Dim ds As New DataSet
            ' Quantities are summed per item code, name and rate across bill details, joined to
            ' bill headers on billno. Only bills dated in the range are included.
            ds = getDataSet("select icode,iname,irate,sum(iqty) as siqty,irate*siqty as samt from purch_det,purch_mas where purch_det.billno=purch_mas.billno and (purch_mas.bdate between #" & fi.s1 & "# and #" & fi.s2 & "#) group by icode,iname,irate")
            ds.Tables(0).TableName = "purch_item"
            Dim F As New FrmPurchV1
            F.Owner = Me
            F.DataGrid1.DataSource = ds
            F.DataGrid1.DataMember = "purch_item"
            F.DataGrid1.CaptionText = "Total Purchase between " & fi.s1 & " and " & fi.s2
            F.MdiParent = Me
            Dim r1 As Integer
            r1 = ds.Tables(0).Rows.Count
            Dim iqty, amt As Single
            ' The footer totals come from separate queries over the same join and date range. They
            ' are not added up from the grid rows. The results are held as Single.
            iqty = getValue("select sum(iqty) from purch_det,purch_mas where purch_det.billno=purch_mas.billno and (purch_mas.bdate between #" & fi.s1 & "# and #" & fi.s2 & "#) ")
            amt = getValue("select sum(irate*iqty) as samt from purch_det,purch_mas where purch_det.billno=purch_mas.billno and (purch_mas.bdate between #" & fi.s1 & "# and #" & fi.s2 & "#) ")

            ' The "##,###.00" format groups thousands and keeps two decimals. For example, 12345.5
            ' becomes "12,345.50". Because every # is optional, 0.5 prints as ".50".
            F.LabSum.Text = "Total Records :" & r1 & "                  Total Qty :" & Format(iqty, "##,###.00") & "                  Total Amt :" & Format(amt, "##,###.00")
            F.Width = 850
            F.Show()
        End If

    End Sub

    ''' <summary>
    ''' FrmStkAna serves several reports. The type string and which of panels p1 and P2 is visible
    ''' choose the mode; here it is the stock mode with p1.
    ''' </summary>
    Private Sub StockAnalysisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockAnalysisToolStripMenuItem.Click
        Dim F As New FrmStkAna
        F.type = "stock"
        F.Text = "Stock Details"
        F.p1.Visible = True
        F.P2.Visible = False
        F.MdiParent = Me
        F.Show()
    End Sub

    Private Sub BillingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuBilling.Click
        Dim f As New FrmSales
        showForm(f)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' Opens FrmSalesModi through showForm, so only one such window with the same caption is open
    ''' at a time.
    ''' </summary>
    Private Sub DeleteBillToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuSDelBill.Click

        Dim f As New FrmSalesModi
        showForm(f)
    End Sub

    Private Sub CustPAy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The About box is shown by FrmSpalsh.showAbout, with this window passed in.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuSysAbout.Click
        Dim f As New FrmSpalsh
        f.showAbout(Me)

    End Sub

    Private Sub SalesSummeryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuBSumm.Click
        Dim fi As New FrmInputBox("Select Date", "Select Starting Date and Ending Date")
        fi.Owner = Me
        If fi.showDateBox("Select Date", "Select Starting and Ending date ") Then
            Dim ds As New DataSet
            ' Same layout as the purchase bill summary, but over sales_summ and grouped by
            ' customer code and name.
            ds = getDataSet("select billno,bdate,ccode,cname,sum(tamt) as tamt,sum(pamt) as pamt,sum(tamt-pamt) as bamt from sales_summ where bdate between #" & fi.s1 & "# and #" & fi.s2 & "# group by billno,bdate,ccode,cname")
            ds.Tables(0).TableName = "sales_summ"
            Dim F As New FrmPurchV1
            F.Owner = Me
            F.DataGrid1.DataSource = ds
            F.DataGrid1.DataMember = "sales_summ"
            F.DataGrid1.CaptionText = "Sales Bill Summary between " & fi.s1 & " and " & fi.s2
            F.MdiParent = Me
            F.Width = 940
            F.Show()
        End If

    End Sub

    Private Sub ItemSummeryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuISalesSumm.Click
        ' Unlike the other reports, this one builds FrmInputBox with no arguments. The prompt text
        ' comes only from showDateBox.
        Dim fi As New FrmInputBox
        fi.Owner = Me
        If fi.showDateBox("Select Date", "Select Starting and Ending date ") Then
            Dim ds As New DataSet
            ' Grouping includes batch and mrp. The same item sold from two batches, or at two
            ' MRPs, gives two rows.
            ds = getDataSet("select icode,iname,ibatch,mrp,sum(qty) as siqty,mrp*siqty as amt from sales_det,sales_mas where sales_det.billno=sales_mas.billno and (sales_mas.bdate between #" & fi.s1 & "# and #" & fi.s2 & "#) group by icode,iname,mrp,ibatch")
            ds.Tables(0).TableName = "sales_item"
            Dim F As New FrmPurchV1
            F.Owner = Me
            F.DataGrid1.DataSource = ds
            F.DataGrid1.DataMember = "sales_item"
            F.DataGrid1.CaptionText = "Total Sales Summery between " & fi.s1 & " and " & fi.s2
            F.MdiParent = Me
            F.Show()
        End If

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MnuGenSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuGenSales.Click
        Dim f As New FrmSalesEntry
        showForm(f)
    End Sub

    Private Sub GenSalesSummery(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuGenSalesSumm.Click
        Dim fi As New FrmInputBox("Select Date", "Select Starting Date and Ending Date")
        fi.Owner = Me
        If fi.showDateBox("Select Date", "Select Starting and Ending date ") Then
            Dim ds As New DataSet
            ' Only rows with ccode 'NB' are included, grouped by cname1 instead of cname. These
            ' are the rows that the customer due report leaves out.
            ds = getDataSet("select billno,bdate,ccode,cname1,sum(tamt) as tamt,sum(pamt) as pamt,sum(tamt-pamt) as bamt from sales_summ where ccode='NB' and bdate between #" & fi.s1 & "# and #" & fi.s2 & "# group by billno,bdate,ccode,cname1")
            ds.Tables(0).TableName = "sales_summ"
            Dim F As New FrmPurchV1
            F.Owner = Me
            F.DataGrid1.DataSource = ds
            F.DataGrid1.DataMember = "sales_summ"
            F.DataGrid1.CaptionText = "General Sales Summary between " & fi.s1 & " and " & fi.s2
            F.MdiParent = Me
            F.Width = 940
            F.Show()
        End If

    End Sub

    Private Sub ProfitStatementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuProfitStmt.Click
        Dim fi As New FrmInputBox("Select Date", "Select Starting Date and Ending Date")
        fi.Owner = Me
        If fi.showDateBox("Select Date", "Select Starting and Ending date ") Then
            Dim ds As New DataSet
            ' Quantity and the t1, t2 and t3 columns are summed per item, batch, mrp and prate,
            ' then sorted by item name.
            ds = getDataSet("select icode,iname,ibatch,mrp,prate,sum(qty) as iqty,sum(t1) as t1,sum(t2) as t2,sum(t3) as t3 from profit_summ where bdate between #" & fi.s1 & "# and #" & fi.s2 & "# group by icode,iname,ibatch,mrp,prate order by iname")
            ds.Tables(0).TableName = "profit_summ"
            Dim F As New FrmPurchV1
            F.Owner = Me
            F.DataGrid1.DataSource = ds
            F.DataGrid1.DataMember = "profit_summ"
            F.DataGrid1.CaptionText = "Profit Summary between " & fi.s1 & " and " & fi.s2
            F.MdiParent = Me
            F.Width = 940
            F.Show()
        End If

    End Sub
    ''' <summary>
    ''' Only the Manager branch changes anything. Admin, Operator and any other value leave every
    ''' menu item as designed. No item is re-enabled here, so a different login depends on the new
    ''' FrmMain that Log Off creates.
    ''' </summary>
    Public Sub setupMenu()

        Select Case loginUser
            Case PersonType.Admin
            Case PersonType.Manager
                MnuPchEntry.Enabled = False
                MnuPchModify.Enabled = False
                MnuPItemSumm.Enabled = False
                MnuProfitStmt.Enabled = False
                MnuUserSett.Enabled = False
                MnuStockEdit.Enabled = False
            Case PersonType.Operator

        End Select
    End Sub

    Private Sub LogOff_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogOffToolStripMenuItem1.Click
        ' The global mainForm is replaced with a fresh FrmMain before this one closes. That new
        ' instance is not shown here.
        mainForm = New FrmMain
        ' Log Off closes this window without the End that closing it otherwise runs.
        RemoveHandler FormClosed, AddressOf FrmMain_FormClosed
        ' Closing and disposing this window also closes its MDI children. The login dialog then
        ' runs modally.
        Me.Close()
        Me.Dispose()
        Dim f As New FrmLogin
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Expiry mode shows panel P2, and the end-date picker starts at today.
    ''' </summary>
    Private Sub ExpiredProductListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpiredProductListToolStripMenuItem.Click
        Dim F As New FrmStkAna
        F.Text = "Expired Stock List"
        F.type = "expdate"
        F.p1.Visible = False
        F.P2.Visible = True
        F.DtpEDate.Value = Date.Today
        F.MdiParent = Me
        F.Show()

    End Sub

    ''' <summary>
    ''' Suppliers and customers share frmSupplierManager, with frmType choosing which. The different
    ''' captions let showForm keep one of each open.
    ''' </summary>
    Private Sub SuppliersToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuppliersToolStripMenuItem.Click
        Dim fsp As New frmSupplierManager
        fsp.Text = "Supplier Manager"
        fsp.frmType = PersonType.Supplier
        showForm(fsp)

    End Sub

    Private Sub RegisterToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem1.Click
        Dim fsp As New frmSupplierManager
        fsp.Text = "Customer Manager"
        fsp.frmType = PersonType.Customer
        showForm(fsp)

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

            Dim f As New frmProductManager
            showForm(f)


    End Sub

 
    ''' <summary>
    ''' frmType must be set before personSetUp. This form skips showForm, so several can be open at
    ''' once.
    ''' </summary>
    Private Sub SupplierPaymentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplierPaymentsToolStripMenuItem.Click
        Dim f As New FrmBills
        f.frmType = PersonType.Supplier
        f.personSetUp()
        f.MdiParent = Me
        f.Show()

    End Sub

    Private Sub NetDueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetDueToolStripMenuItem.Click
        Dim ds As New DataSet
        ' This report has no date filter, so each supplier's balance covers every bill on record.
        ds = getDataSet("select scode,sname,sum(tamt-pamt) as bamt from purch_summ group by scode,sname")
        ds.Tables(0).TableName = "supp_due"
        Dim F As New FrmPurchV1
        F.Owner = Me
        F.DataGrid1.DataSource = ds
        F.DataGrid1.DataMember = "supp_due"
        F.DataGrid1.CaptionText = "Supplier Due"
        Dim r1 As Integer
        r1 = ds.Tables(0).Rows.Count
        Dim s1 As Single
        ' The grand total is queried separately over the same unfiltered table. It is not summed
        ' from the grid.
        s1 = getValue("select sum(tamt-pamt) from purch_summ")
        F.LabSum.Text = "Total Records :" & r1 & "                          Total Due :" & Format(s1, "##,###.00")

        F.MdiParent = Me
        F.Width = 940
        F.Show()
    End Sub

    Private Sub ReceiptsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptsToolStripMenuItem.Click
        Dim f As New FrmBills
        f.frmType = PersonType.Customer
        f.personSetUp()
        f.MdiParent = Me
        f.Show()

    End Sub

    Private Sub NetDueToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetDueToolStripMenuItem1.Click
        Dim ds As New DataSet
        ' Rows with ccode 'NB' are kept out of the customer list and the total. The query has no
        ' date filter, so each balance is the all-time total per customer.
        ds = getDataSet("select ccode,cname,sum(tamt-pamt) as bamt from sales_summ where ccode<>'NB' group by ccode,cname")
        ds.Tables(0).TableName = "cust_due"
        Dim F As New FrmPurchV1
        F.Owner = Me
        F.DataGrid1.DataSource = ds
        F.DataGrid1.DataMember = "cust_due"
        F.DataGrid1.CaptionText = "Customer Due"
        Dim r1 As Integer
        r1 = ds.Tables(0).Rows.Count
        Dim s1 As Single
        ' The same 'NB' exclusion is used here so that the total matches the listed rows.
        s1 = getValue("select sum(tamt-pamt) from sales_summ where ccode<>'NB'")
        F.LabSum.Text = "Total Records :" & r1 & "                          Total Due :" & Format(s1, "##,###.00")

        F.MdiParent = Me
        F.Width = 940
        F.Show()
    End Sub

    ''' <summary>
    ''' Goes through showForm, so a second click activates the open stock editor.
    ''' </summary>
    Private Sub MnuStockEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuStockEdit.Click
        Dim f As New FrmStockEdit
        showForm(f)

    End Sub

    Private Sub BillWiseNetDueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillWiseNetDueToolStripMenuItem.Click
        Dim fi As New FrmInputBox("Select Date", "Select Starting  and Ending Date")
        fi.Owner = Me
        If fi.showDateBox("Select Date", "Select Starting and Ending date ") Then
            Dim ds As New DataSet
            ' Runs the same query, table name and caption as the purchase bill summary handler.
            ds = getDataSet("select billno,bdate,scode,sname,sum(tamt) as tamt,sum(pamt) as pamt,sum(tamt-pamt) as bamt from purch_summ where bdate between #" & fi.s1 & "# and #" & fi.s2 & "# group by billno,bdate,scode,sname")
            ds.Tables(0).TableName = "purch_summ"
            Dim F As New FrmPurchV1
            F.Owner = Me
            F.DataGrid1.DataSource = ds
            F.DataGrid1.DataMember = "purch_summ"
            F.DataGrid1.CaptionText = "Purchase Bill Summary between " & fi.s1 & " and " & fi.s2
            F.MdiParent = Me
            F.Width = 940
            F.Show()
        End If

    End Sub

    ''' <summary>
    ''' Product mode of FrmStkAna uses panel p1, like the stock mode, with type "product".
    ''' </summary>
    Private Sub ProductsAnalysisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductsAnalysisToolStripMenuItem.Click
        Dim F As New FrmStkAna
        F.type = "product"
        F.Text = "Stock Details(Product wise)"
        F.p1.Visible = True
        F.P2.Visible = False
        F.MdiParent = Me
        F.Show()

    End Sub

End Class
