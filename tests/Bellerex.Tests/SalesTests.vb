''' <summary>
''' Sales > Billing, Delete Sales and General sales, opened from FrmMain's menus on a fresh
''' database stocked with two items: I1 batch X1 (10 at 1250, tax 4%) and I2 batch Y1 (20 at
''' 100, tax 12.5%).
''' </summary>
Public Class SalesTests
    Implements IDisposable
    Private main As New FrmMain

    Public Sub New()
        Ui.FreshDb()
        CLayer.executeUpdate("insert into item_mas values('I1','Phone','1100','Nokia',5,4,1250,'R1','Box','Phone','S1')")
        CLayer.executeUpdate("insert into item_mas values('I2','Charger','C1','Nokia',5,12.5,99.5,'R2','Pkt','Acc','S1')")
        ' The fourth value, 1000 here and 50 for I2, is the purchase rate that the profit
        ' statement subtracts. The stocks of 10 and 20 are what sales deduct from.
        CLayer.executeUpdate("insert into item_stock values('I1','X1','Phone',1000,1250,4,0,10,'31-Dec-2030',1100)")
        CLayer.executeUpdate("insert into item_stock values('I2','Y1','Charger',50,100,12.5,0,20,'1-Jan-2031',80)")
        Ui.Watch()
        CLayer.mainForm = main
        main.Show()
    End Sub

    ''' <summary>
    ''' Only the main window is hidden; each test disposes the sales forms it opens.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        main.Hide()
    End Sub

    Private Function Open(ByVal item As ToolStripMenuItem) As Form
        Ui.Click(item)
        Return main.MdiChildren(main.MdiChildren.Length - 1)
    End Function

    ' Types an item line into FrmSales or FrmSalesEntry: code and batch with Enter, then the quantity.
    Private Sub Line(ByVal code As Control, ByVal batch As Control, ByVal qty As Control, ByVal icode As String, ByVal n As String)
        ' Enter on the code and then on the batch fills in the batch and its rates. The quantity
        ' is set last, and the stock check reacts to it: QuantityAboveTheStockIsRefused gets its
        ' message without clicking Add.
        code.Text = icode
        Ui.Key(code, ChrW(13))
        Ui.Key(batch, ChrW(13))
        qty.Text = n
    End Sub

    ' Bill 1 (or billNo) for the new customer C1: 2 of I1 (2600) and 3 of I2 (337.5), 1000 paid.
    Private Function SaveBill(Optional ByVal print As Boolean = False, Optional ByVal billNo As String = Nothing) As FrmSales
        ' Worked totals: I1 is 2×1250 = 2500 plus 4% (100), giving 2600. I2 is 3×100 = 300 plus
        ' 12.5% (37.5), giving 337.5. The bill totals 2937.5, and with 1000 paid, 1937.5 is due.
        Dim f As FrmSales = Open(main.MnuBilling)
        f.ChkPrint.Checked = print
        f.TxtSCode.Text = "C1"
        ' For the unknown C1, Enter gives "Supplier not found", and the name and address are then
        ' typed by hand.
        Ui.Key(f.TxtSCode, ChrW(13))
        f.TxtSName.Text = "Ravi"
        f.TxtSAddr.Text = "Main St"
        f.TxtIDesc.Text = "IME1"
        Line(f.TxtICode, f.CmbBatch, f.TxtQty, "I1", "2")
        Ui.Click(f.BtnAdd)
        Line(f.TxtICode, f.CmbBatch, f.TxtQty, "I2", "3")
        Ui.Click(f.BtnAdd)
        f.TxtPaid.Text = "1000"
        ' A given billNo replaces the number the form proposed, so the duplicate test can reuse 1.
        If billNo IsNot Nothing Then f.TxtBillNo.Text = billNo
        ' The save is called directly; afterwards the form stays open with the next bill number
        ' and an empty line table.
        f.spSaveBill()
        Return f
    End Function

    ' From a timer, runs act on each visible form of the given type until act returns True.
    Private Sub WhenShown(ByVal type As Type, ByVal act As Func(Of Form, Boolean))
        ' Unlike OnDialog, this timer keeps ticking until act returns True. The tm.Enabled check
        ' stops later forms in the same tick from being acted on once it has stopped.
        Dim tm As New Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                For Each w As Form In New ArrayList(Application.OpenForms)
                                    If tm.Enabled AndAlso type.IsInstanceOfType(w) AndAlso w.Visible AndAlso act(w) Then tm.Stop()
                                Next
                            End Sub
        tm.Start()
    End Sub

    ' Opens a report from FrmMain's menu, answering its date box (if it has one) with today.
    Private Function Report(ByVal item As ToolStripMenuItem, Optional ByVal dated As Boolean = True) As FrmPurchV1
        ' The date-box handler is set up before Open, because the box appears while the menu click
        ' is still running.
        If dated Then WhenShown(GetType(FrmInputBox), Function(w)
                                                          Dim b As FrmInputBox = w
                                                          b.DtpFrom.Value = Today
                                                          b.DtpTo.Value = Today
                                                          Ui.Click(b.BtnOk)
                                                          Return True
                                                      End Function)
        Return Open(item)
    End Function

    ' The rows of a report window's grid; the window is closed.
    Private Function Rows(ByVal f As FrmPurchV1) As DataRowCollection
        ' The rows are taken before Button1 closes the window, and they stay readable afterwards
        ' through their table.
        Rows = CType(f.DataGrid1.DataSource, DataSet).Tables(0).Rows
        Ui.Click(f.Button1)
    End Function

    Private Function Value(ByVal sql As String) As Object
        Return CLayer.getValue(sql)
    End Function

    <Fact>
    Public Sub BillOfTwoLinesForANewCustomer()
        SaveBill().Dispose()
        ' The first message comes from entering the new customer code and the second from saving.
        Assert.Equal(New String() {"Supplier not found", "Do you want to save ?"}, Ui.Messages.ToArray())
        Assert.Equal("Ravi", Value("select sname from cust_mas where scode='C1'"))
        Assert.Equal("Ravi", Value("select cname from sales_mas where billno=1 and ccode='C1'"))
        Assert.Equal(2.0, Value("select count(*) from sales_det where billno=1"))
        ' 3 × 100 plus 12.5% tax gives 337.5.
        Assert.Equal(337.5, Value("select totamt from sales_det where billno=1 and icode='I2' and ibatch='Y1' and qty=3"))
        Assert.Equal(2937.5, Value("select tamt from sales_acc where billno=1 and pamt=1000 and adesc='Bill Amount'"))
        ' The stocks fall to 10 − 2 = 8 and 20 − 3 = 17.
        Assert.Equal(8.0, Value("select cstock from item_stock where icode='I1'"))
        Assert.Equal(17.0, Value("select cstock from item_stock where icode='I2'"))
    End Sub

    <Fact>
    Public Sub AKnownCustomerAndTheRateLastCharged()
        Dim f As FrmSales = SaveBill()
        ' Button4 starts a new bill on the same form.
        Ui.Click(f.Button4)
        ' The lowercase "c1" still finds the saved C1.
        f.TxtSCode.Text = "c1"
        Ui.Key(f.TxtSCode, ChrW(13))
        ' Phone and TIN were never typed, so they come back as Nil.
        Assert.Equal(New String() {"Ravi", "Main St", "Nil", "Nil"}, New String() {f.TxtSName.Text, f.TxtSAddr.Text, f.TxtSPhone.Text, f.TxtTinNo.Text})
        Line(f.TxtICode, f.CmbBatch, f.TxtQty, "I1", "1")
        ' A stock of 8 reflects the first bill, and the sale rate matches the 1250 charged there.
        Assert.Equal(New String() {"1250", "31-Dec-2030", "8", "1100", "1250"}, New String() {f.TxtSRate.Text, f.TxtEDate.Text, f.TxtStock.Text, f.TxtMRate.Text, f.TxtPRate.Text})
        f.Dispose()
    End Sub

    <Fact>
    Public Sub SavingTheSameBillAgainIsRefusedAndRolledBack()
        SaveBill().Dispose()
        Dim f As FrmSales = SaveBill(billNo:="1")
        Assert.Equal("Already existing bill no.", Ui.Messages(Ui.Messages.Count - 1))
        ' The refused save left the stock at 8 and the line count at 2.
        Assert.Equal(8.0, Value("select cstock from item_stock where icode='I1'"))
        Assert.Equal(2.0, Value("select count(*) from sales_det"))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub QuantityAboveTheStockIsRefused()
        Dim f As FrmSales = Open(main.MnuBilling)
        ' 11 is above the 10 in stock.
        Line(f.TxtICode, f.CmbBatch, f.TxtQty, "I1", "11")
        Assert.Equal("Stock Less...!", Ui.Messages(0))
        Assert.False(f.BtnAdd.Enabled)
        ' A second line of the batch gets what the first leaves, on either sales screen.
        f.TxtIDesc.Text = "IME1"
        Dim g As FrmSalesEntry = Open(main.MnuGenSales)
        For Each x As Object() In New Object()() {New Object() {f, f.TxtICode, f.CmbBatch, f.TxtQty, f.BtnAdd}, New Object() {g, g.TxtICode, g.CmbBatch, g.TxtQty, g.BtnAdd}}
            ' A line of 6 out of 10 leaves 4, so the next 5 is refused. The first screen's line
            ' was never saved, so the second screen starts again from 10.
            Line(x(1), x(2), x(3), "I1", "6")
            Ui.Click(x(4))
            Line(x(1), x(2), x(3), "I1", "5")
            Assert.False(x(4).Enabled)
            x(0).Dispose()
        Next
        ' There is one message for the 11 and one for each screen's second line.
        Assert.Equal(New String() {"Stock Less...!", "Stock Less...!", "Stock Less...!"}, Ui.Messages.ToArray())
    End Sub

    <Fact>
    Public Sub NewGivesTheNextBillNumber()
        Dim f As FrmSales = Open(main.MnuBilling)
        Ui.Click(f.Button4)
        ' On a fresh database, New proposes bill 1.
        Assert.Equal("1", f.TxtBillNo.Text)
        f.Dispose()
        f = SaveBill()
        Assert.Equal("2", f.TxtBillNo.Text)
        ' Saving empties the line table and moves to bill 2, and New keeps 2 because nothing more
        ' was saved.
        Assert.Equal(0, f.t.Rows.Count)
        Ui.Click(f.Button4)
        Assert.Equal("2", f.TxtBillNo.Text)
        Assert.Equal(0, f.t.Rows.Count)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub DeleteSalesRestoresTheStockAndDropsTheBillFromTheSummary()
        SaveBill().Dispose()
        ' Bills 1 and 2 are identical, which leaves stocks of 6 and 14.
        SaveBill().Dispose()
        Dim f As FrmSalesModi = Open(main.MnuSDelBill)
        f.TxtBillNo.Text = "1"
        Ui.Key(f.TxtBillNo, ChrW(13))
        ' Entering bill number 1 loads that bill back: its date, its customer and its total of
        ' 2937.5.
        Assert.Equal(New String() {Format(Today, "dd-MMM-yyyy"), "C1", "Ravi", "2937.5"}, New String() {f.DtpBDate.Text, f.TxtSCode.Text, f.TxtSName.Text, f.TxtGTot.Text})
        Assert.Equal(2, f.t.Rows.Count)
        Ui.Click(f.BtnDelB)
        ' Deleting bill 1 returns its quantities: 6 + 2 = 8 and 14 + 3 = 17.
        Assert.Equal(8.0, Value("select cstock from item_stock where icode='I1'"))
        Assert.Equal(17.0, Value("select cstock from item_stock where icode='I2'"))
        Assert.Equal(0.0, Value("select count(*) from sales_det where billno=1") + Value("select count(*) from sales_acc where billno=1") + Value("select count(*) from sales_mas where billno=1"))
        f.Dispose()
        Dim r As DataRowCollection = Rows(Report(main.MnuBSumm))
        Assert.Equal(1, r.Count)
        ' Only bill 2 remains in the summary.
        Assert.Equal(2.0, r(0)("billno"))
    End Sub

    <Fact>
    Public Sub TwoGeneralSalesAddUpInTheDaysAccountOnce()
        Dim f As FrmSalesEntry = Open(main.MnuGenSales)
        Assert.Equal("1", f.TxtBillNo.Text)
        Line(f.TxtICode, f.CmbBatch, f.TxtQty, "I1", "1")
        Ui.Click(f.BtnAdd)
        f.TxtPaid.Text = "1300"
        ' 1 × 1250 plus 4% tax gives 1300.
        f.spSaveBill()
        Line(f.TxtICode, f.CmbBatch, f.TxtQty, "I2", "2")
        Ui.Click(f.BtnAdd)
        f.TxtPaid.Text = "225"
        ' 2 × 100 plus 12.5% tax gives 225, and the second save stays on bill 1.
        f.spSaveBill()
        ' There is a single account row, whose total and paid amount are both 1300 + 225 = 1525.
        Assert.Equal(1525.0, Value("select tamt from sales_acc where billno=1 and pamt=1525"))
        Assert.Equal(1.0, Value("select count(*) from sales_acc"))
        Assert.Equal(2.0, Value("select count(*) from sales_det where billno=1"))
        ' I2's stock falls by 2, from 20 to 18.
        Assert.Equal(18.0, Value("select cstock from item_stock where icode='I2'"))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub PrintBillShowsTheLinesAndTheAmountInWords()
        Dim v As FrmRptView = Nothing
        ' This is set up before saving, because the viewer appears during the save; it is closed
        ' as soon as it is seen.
        WhenShown(GetType(FrmRptView), Function(w)
                                           v = w
                                           w.Close()
                                           Return True
                                       End Function)
        SaveBill(True).Dispose()
        Assert.Equal("Phone", v.RptView.Grid.Rows(0).Cells("iname").Value)
        Assert.Equal("Charger", v.RptView.Grid.Rows(1).Cells("iname").Value)
        Assert.Equal("Two Thousand Nine Hundred And  Theirtye Seven Rupees Fifty Paise  Only.", v.RptView.TextBox.Text)
    End Sub

    <Fact>
    Public Sub GeneralSalePreviewDrawsTheSale()
        Dim f As FrmSalesEntry = Open(main.MnuGenSales)
        Dim pages As New List(Of String)
        ' Each drawn page records the first line's item name, the line count and whether more
        ' pages follow.
        AddHandler f.PDoc.PrintPage, Sub(s, e) pages.Add(f.t.Rows(0)("iname") & f.t.Rows.Count & e.HasMorePages)
        ' The preview is closed only once at least one page has been drawn.
        WhenShown(GetType(PrintPreviewDialog), Function(w)
                                                   If pages.Count > 0 Then w.Close()
                                                   Return pages.Count > 0
                                               End Function)
        f.ChkPrint.Checked = True
        Line(f.TxtICode, f.CmbBatch, f.TxtQty, "I1", "1")
        Ui.Click(f.BtnAdd)
        f.TxtPaid.Text = "0"
        f.spSaveBill()
        ' One page was drawn, holding the single line, with no more pages.
        Assert.Equal(New String() {"Phone1False"}, pages.ToArray())
        f.Dispose()
    End Sub

    <Fact>
    Public Sub SalesBillSummary()
        SaveBill().Dispose()
        Dim r As DataRowCollection = Rows(Report(main.MnuBSumm))
        Assert.Equal(1, r.Count)
        ' The fields are bill number, date, customer code, name, total 2937.5, paid 1000 and due
        ' 2937.5 − 1000 = 1937.5.
        Assert.Equal(New Object() {1.0, Today, "C1", "Ravi", 2937.5, 1000.0, 1937.5}, r(0).ItemArray)
    End Sub

    <Fact>
    Public Sub SalesItemSummery()
        SaveBill().Dispose()
        Dim r As DataRowCollection = Rows(Report(main.MnuISalesSumm))
        Assert.Equal(2, r.Count)
        ' The amounts are rate × quantity without tax: 2×1250 = 2500 and 3×100 = 300.
        Assert.Equal(New Object() {"I1", "Phone", "X1", 1250.0, 2.0, 2500.0}, r(0).ItemArray)
        Assert.Equal(New Object() {"I2", "Charger", "Y1", 100.0, 3.0, 300.0}, r(1).ItemArray)
    End Sub

    <Fact>
    Public Sub ProfitStatement()
        SaveBill().Dispose()
        Dim r As DataRowCollection = Rows(Report(main.MnuProfitStmt))
        Assert.Equal(2, r.Count)
        ' The fields are rate, purchase rate, quantity, cost, sales and profit. For I2: 3×50 =
        ' 150, 3×100 = 300, and 300 − 150 = 150. For I1: 2×1000 = 2000, 2×1250 = 2500, and a
        ' profit of 500.
        Assert.Equal(New Object() {"I2", "Charger", "Y1", 100.0, 50.0, 3.0, 150.0, 300.0, 150.0}, r(0).ItemArray)
        Assert.Equal(New Object() {"I1", "Phone", "X1", 1250.0, 1000.0, 2.0, 2000.0, 2500.0, 500.0}, r(1).ItemArray)
    End Sub

    <Fact>
    Public Sub CustomerNetCredit()
        SaveBill().Dispose()
        ' This report has no date box, so nothing answers one.
        Dim f As FrmPurchV1 = Report(main.NetDueToolStripMenuItem1, False)
        Assert.EndsWith("Total Due :1,937.50", f.LabSum.Text)
        Dim r As DataRowCollection = Rows(f)
        Assert.Equal(1, r.Count)
        Assert.Equal(New Object() {"C1", "Ravi", 1937.5}, r(0).ItemArray)
    End Sub

    <Fact>
    Public Sub GeneralSalesSummary()
        Dim f As FrmSalesEntry = Open(main.MnuGenSales)
        Line(f.TxtICode, f.CmbBatch, f.TxtQty, "I1", "1")
        Ui.Click(f.BtnAdd)
        f.TxtPaid.Text = "1000"
        f.spSaveBill()
        f.Dispose()
        Dim r As DataRowCollection = Rows(Report(main.MnuGenSalesSumm))
        Assert.Equal(1, r.Count)
        ' The general sale is filed under code NB, with 1300 total, 1000 paid and 300 due.
        Assert.Equal(New Object() {1.0, Today, "NB", "NB/" & Format(Today, "dd-MMM-yyyy"), 1300.0, 1000.0, 300.0}, r(0).ItemArray)
    End Sub
End Class
