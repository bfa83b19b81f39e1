Imports System.Linq

' Supplier payments and customer receipts (FrmBills), opened from FrmMain's menus, on bills saved
' in setup: supplier S1 with P1 (1000, 200 paid) and P2 (400, 0 paid), customer C1 with bill 5
' (2000, 100 paid).
Public Class BillsTests
    Implements IDisposable
    ''' <summary>
    ''' Each test gets a new instance, so the constructor seeds the data and opens a fresh main
    ''' window per test; this field keeps that window for the menus and for Dispose.
    ''' </summary>
    Private main As FrmMain

    Public Sub New()
        Ui.FreshDb()
        CLayer.executeUpdate("insert into supp_mas values('S1','Sup One','A','P','1','Nil','T','N','D','PA','PP','C')")
        CLayer.executeUpdate("insert into purch_mas values('P1','05-Mar-2024','S1','Sup One',0)")
        CLayer.executeUpdate("insert into purch_acc values('P1','05-Mar-2024','S1',1000,200,'Bill Amount','Nil','Nil','1-Jan-1900','Nil')")
        CLayer.executeUpdate("insert into purch_mas values('P2','06-Mar-2024','S1','Sup One',0)")
        CLayer.executeUpdate("insert into purch_acc values('P2','06-Mar-2024','S1',400,0,'Bill Amount','Nil','Nil','1-Jan-1900','Nil')")
        CLayer.executeUpdate("insert into cust_mas values('C1','Cus One','A','P','1','Nil','T','N','D','PA','PP','C')")
        CLayer.executeUpdate("insert into sales_mas values(5,'07-Mar-2024','C1','Cus One')")
        CLayer.executeUpdate("insert into sales_acc values(5,'07-Mar-2024','C1',2000,100,'Bill Amount','Nil','Nil','1-Jan-1900','Nil')")
        Ui.Watch()
        main = New FrmMain
        CLayer.mainForm = main
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        main.Hide()
    End Sub

    ''' <summary>
    ''' Clicking the menu item opens a new bills window as an MDI child. Last picks the newest one
    ''' in case earlier ones are still open, and Enter in the code box loads the party given by
    ''' code.
    ''' </summary>
    Private Function Open(ByVal item As ToolStripMenuItem, ByVal code As String) As FrmBills
        item.PerformClick()
        Dim f As FrmBills = main.MdiChildren.OfType(Of FrmBills)().Last()
        f.TxtSCode.Text = code
        Ui.Key(f.TxtSCode, ChrW(13))
        Return f
    End Function

    ''' <summary>
    ''' Reads the bamt column of the given row from the first table of the DataSet bound to f.dg, so
    ''' row 0 is the first bill listed (P1 for S1).
    ''' </summary>
    Private Function Balance(ByVal f As FrmBills, ByVal row As Integer) As Double
        Return CType(f.dg.DataSource, DataSet).Tables(0).Rows(row)("bamt")
    End Function

    ' The party's row of the Net Credit report and its "Total Due" line.
    Private Function NetCredit(ByVal item As ToolStripMenuItem) As String
        item.PerformClick()
        Dim v As FrmPurchV1 = main.MdiChildren.OfType(Of FrmPurchV1)().Last()
        Dim t As DataTable = CType(v.DataGrid1.DataSource, DataSet).Tables(0)
        ' Column 1 of the first report row is the party's name. The label text is cut from "Total
        ' Due" onward, which leaves out whatever comes before it.
        NetCredit = t.Rows(0)(1) & " " & t.Rows(0)("bamt") & " " & v.LabSum.Text.Substring(v.LabSum.Text.IndexOf("Total Due"))
        Ui.Click(v.Button1)
    End Function

    <Fact>
    Public Sub SupplierPaymentLowersBillAndNetCredit()
        Dim f As FrmBills = Open(main.SupplierPaymentsToolStripMenuItem, "S1")
        Assert.Equal("Supplier Payments", f.Text)
        Assert.Equal("Sup One", f.TxtSName.Text)
        ' P1 owes 1000 less the 200 already paid, so 800.
        Assert.Equal(800.0, Balance(f, 0))
        f.TxtAmt.Text = "300"
        Ui.Click(f.BtnSave)
        Assert.Equal(500.0, Balance(f, 0))
        ' 800 - 300 = 500, and with P2's unpaid 400 the supplier's net due becomes 900.
        Assert.Equal("Sup One 900 Total Due :900.00", NetCredit(main.NetDueToolStripMenuItem))
    End Sub

    <Fact>
    Public Sub CustomerReceiptLowersBillAndNetCredit()
        Dim f As FrmBills = Open(main.ReceiptsToolStripMenuItem, "C1")
        Assert.Equal("Customer Receipts", f.Text)
        Assert.Equal(1900.0, Balance(f, 0))
        ' The amount is typed with a thousands separator, and 1900 - 1250.5 = 649.5 shows it is
        ' read as 1250.5.
        f.TxtAmt.Text = "1,250.5"
        Ui.Click(f.BtnSave)
        Assert.Equal(649.5, Balance(f, 0))
        Assert.Equal("Cus One 649.5 Total Due :649.50", NetCredit(main.NetDueToolStripMenuItem1))
    End Sub

    ' Payments add up in the chosen bill's one 'Bill Amount' row; the other bill is untouched.
    <Fact>
    Public Sub PaymentsGoToTheChosenBillOnly()
        Dim f As FrmBills = Open(main.SupplierPaymentsToolStripMenuItem, "S1")
        f.dg.CurrentRowIndex = 1
        f.TxtAmt.Text = "100"
        Ui.Click(f.BtnSave)
        ' Set again before the second save so that payment also goes to row 1 (P2), whatever row
        ' is current after the first save refreshes the list. 400 - 100 - 50 = 250 while P1 stays
        ' at 800.
        f.dg.CurrentRowIndex = 1
        f.TxtAmt.Text = "50"
        Ui.Click(f.BtnSave)
        Assert.Equal(800.0, Balance(f, 0))
        Assert.Equal(250.0, Balance(f, 1))
        Assert.Equal(2.0, CLayer.getValue("select count(*) from purch_acc"))
    End Sub

    <Fact>
    Public Sub NonNumericAmountRecordsNothing()
        Dim f As FrmBills = Open(main.SupplierPaymentsToolStripMenuItem, "S1")
        Ui.Messages.Clear()
        f.TxtAmt.Text = "12x"
        Ui.Click(f.BtnSave)
        Assert.Equal(New String() {"Error : Enter only numeric values", "Amount not numeric or empty."}, Ui.Messages.ToArray())
        ' The bill's balance and the stored paid amount (200) stay as seeded.
        Assert.Equal(800.0, Balance(f, 0))
        Assert.Equal(200.0, CLayer.getValue("select pamt from purch_acc where billno='P1'"))
    End Sub

    ' An unknown code empties the list, so a save has no bill to pay.
    <Fact>
    Public Sub UnknownPartyHasNoBillToPay()
        Dim f As FrmBills = Open(main.ReceiptsToolStripMenuItem, "C1")
        ' The receipts window is given a supplier's code, which is no customer code, so the lookup
        ' fails and the list is emptied. The expected text keeps its trailing space.
        f.TxtSCode.Text = "S1"
        Ui.Key(f.TxtSCode, ChrW(13))
        f.TxtAmt.Text = "10"
        Ui.Click(f.BtnSave)
        Assert.Equal(New String() {"Customer not found ", "Select the bill"}, Ui.Messages.ToArray())
        ' Only the seeded 100 remains paid on customer bills.
        Assert.Equal(100.0, CLayer.getValue("select sum(pamt) from sales_acc"))
    End Sub
End Class
