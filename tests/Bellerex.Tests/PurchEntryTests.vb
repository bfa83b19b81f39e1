''' <summary>
''' Purchase > Entry (FrmPurch0), opened from FrmMain's menu and driven through its boxes; saves start
''' behind the trial check (spSave).
''' </summary>
Public Class PurchEntryTests

    Private Function Open() As FrmPurch0
        ' Each test calls Open, which rebuilds the database. I1's batch X1 starts with 5 in stock
        ' and an expiry that the bill line takes over, and I2 has no stock row.
        Ui.FreshDb()
        CLayer.executeUpdate("insert into supp_mas values('S1','Sup One','Addr','Place','123','Nil','TIN9','P','D','PA','PP','Cat')")
        CLayer.executeUpdate("insert into item_mas values('I1','Phone','M','Mk',5,4,1250,'R1','Box','Ph','S1')")
        CLayer.executeUpdate("insert into item_mas values('I2','Charger','C','Mk',5,12.5,99.5,'R2','Pkt','Acc','S1')")
        CLayer.executeUpdate("insert into item_stock values('I1','X1','Phone',900,1250,4,0,5,'31-Dec-2030',900)")
        Ui.Watch()
        CLayer.mainForm = New FrmMain
        CLayer.mainForm.Show()
        CLayer.mainForm.MnuPchEntry.PerformClick()
        ' Returns the first purchase entry child that the menu click opened.
        Return Array.Find(CLayer.mainForm.MdiChildren, Function(x) TypeOf x Is FrmPurch0)
    End Function

    ''' <summary>Types a line, rate before quantity and discount (Nothing leaves the box), and presses Add.</summary>
    Private Sub Line(ByVal f As FrmPurch0, ByVal code As String, ByVal batch As String, ByVal qty As String, ByVal rate As String, ByVal disc As String)
        f.TxtICode.Text = code
        ' Enter is pressed in the code and batch boxes, as a user would, before the amounts are
        ' typed.
        Ui.Key(f.TxtICode, ChrW(13))
        f.TxtBatch.Text = batch
        Ui.Key(f.TxtBatch, ChrW(13))
        f.TxtIRate.Text = rate
        f.TxtQty.Text = qty
        If disc IsNot Nothing Then f.TxtDisc.Text = disc
        Ui.Click(f.BtnAdd)
    End Sub

    ''' <summary>Bill P1 of S1: 2 x I1 at 1000 less 100 on batch X1 (1976), 4 x I2 at 50 on new batch N1 (225).</summary>
    Private Sub Header(ByVal f As FrmPurch0)
        f.TxtBillNo.Text = "P1"
        f.TxtSCode.Text = "S1"
        Ui.Key(f.TxtSCode, ChrW(13))
        Ui.Click(f.BtnNew)
    End Sub

    Private Sub NewBill(ByVal f As FrmPurch0)
        Header(f)
        Line(f, "I1", "X1", "2", "1000", "100")
        Line(f, "I2", "N1", "4", "50", Nothing)
        f.TxtPaid.Text = "1000"
    End Sub

    Private Function Value(ByVal sql As String) As Object
        Return CLayer.getValue(sql)
    End Function

    <Fact>
    Public Sub NewBillWritesHeaderLinesAccountAndStock()
        Dim f As FrmPurch0 = Open()
        ' Line totals: 2 x 1000 = 2000 less 100 is 1900, plus 4% gives 1976; 4 x 50 = 200, plus
        ' 12.5% gives 225. 1976 + 225 = 2201, and 2201 - 1000 paid leaves 1201 owing, over 6
        ' pieces.
        NewBill(f)
        Assert.Equal("TIN9", f.TxtTinNo.Text)
        Assert.Equal("2201", f.TxtGTot.Text)
        Assert.Equal("1201", f.TxtBal.Text)
        Assert.Equal("6", f.TxtTotQty.Text)
        f.spSave()
        Assert.Equal("Sup One", Value("select sname from purch_mas where billno='P1' and scode='S1'"))
        Assert.Equal(2.0, Value("select count(*) from purch_det where billno='P1'"))
        Assert.Equal(1976.0, Value("select totamt from purch_det where billno='P1' and slno=1"))
        Assert.Equal("31-Dec-2030", Format(Value("select edate from purch_det where billno='P1' and slno=1"), "dd-MMM-yyyy"))
        Assert.Equal(2201.0, Value("select tamt from purch_acc where billno='P1' and adesc='Bill Amount'"))
        Assert.Equal(1000.0, Value("select pamt from purch_acc where billno='P1'"))
        ' X1 had 5 and gains 2; the new batch N1 is created with 4 and I2's mrp.
        Assert.Equal(7.0, Value("select cstock from item_stock where icode='I1' and ibatch='X1'"))
        Assert.Equal(4.0, Value("select cstock from item_stock where icode='I2' and ibatch='N1'"))
        Assert.Equal(99.5, Value("select mrp from item_stock where ibatch='N1'"))
        Assert.Equal(0, f.t.Rows.Count)
        f.Dispose()
        CLayer.mainForm.Hide()
    End Sub

    <Fact>
    Public Sub FoundBillShowsItsLinesAndTakesAnotherOnce()
        Dim f As FrmPurch0 = Open()
        NewBill(f)
        f.spSave()
        ' A later 200 payment row is added directly, so the reloaded bill shows 2201 - 1000 - 200
        ' = 1001.
        CLayer.executeUpdate("insert into purch_acc values('P1','06-Mar-2024','S1',0,200,'Payment','Cash','Nil','1-Jan-1900','Nil')")
        f.TxtBillNo.Text = "P1"
        Ui.Key(f.TxtBillNo, ChrW(13))
        Assert.False(f.TxtBillNo.Enabled)
        Assert.Equal(2, f.t.Rows.Count)
        Assert.Equal("N1", f.t.Rows(1)("batch"))
        Assert.Equal("2201", f.TxtGTot.Text)
        Assert.Equal("1001", f.TxtBal.Text)
        Assert.Equal("Sup One", f.TxtSName.Text)
        ' The extra line gets serial 3 after the two loaded ones, and 1000 plus 4% = 1040 raises
        ' the bill to 3241.
        Line(f, "I1", "X1", "1", "1000", "0")
        Assert.Equal("3", f.t.Rows(2)("slno"))
        f.spSave()
        ' Only the new line reaches stock (X1 7 + 1 = 8, N1 stays 4), and the paid total stays at
        ' 1000 + 200.
        Assert.Equal(8.0, Value("select cstock from item_stock where icode='I1' and ibatch='X1'"))
        Assert.Equal(4.0, Value("select cstock from item_stock where ibatch='N1'"))
        Assert.Equal(3.0, Value("select count(*) from purch_det where billno='P1'"))
        Assert.Equal(3241.0, Value("select tamt from purch_acc where billno='P1' and adesc='Bill Amount'"))
        Assert.Equal(1200.0, Value("select sum(pamt) from purch_acc where billno='P1'"))
        ' The bill number box, disabled while the bill was loaded, is enabled again after the
        ' save.
        Assert.True(f.TxtBillNo.Enabled)
        f.Dispose()
        CLayer.mainForm.Hide()
    End Sub

    <Fact>
    Public Sub BillWithoutSupplierOrLinesIsRefused()
        Dim f As FrmPurch0 = Open()
        Header(f)
        f.TxtPaid.Text = "0"
        f.spSave()
        ' The supplier is valid here, so the missing lines alone cause this message.
        Assert.Equal("No Item in the purchase bill.", Ui.Messages(0))
        f.TxtSCode.Text = "S9"
        Ui.Key(f.TxtSCode, ChrW(13))
        Line(f, "I1", "X1", "1", "1000", "0")
        f.spSave()
        ' GetRange skips the first message: the unknown code S9 shows one on Enter and the save
        ' another, and nothing reaches purch_mas.
        Assert.Equal(New String() {"Supplier not found", "Select supplier"}, Ui.Messages.GetRange(1, 2).ToArray())
        Assert.Equal(0.0, Value("select count(*) from purch_mas"))
        f.Dispose()
        CLayer.mainForm.Hide()
    End Sub

    <Fact>
    Public Sub PreviewDrawsThreeLinesAPage()
        Dim f As FrmPurch0 = Open()
        NewBill(f)
        ' Four lines in all, so the preview needs a second page.
        Line(f, "I2", "N1", "1", "50", "0")
        Line(f, "I2", "N2", "1", "50", "0")
        f.spSave()
        f.TxtBillNo.Text = "P1"
        Ui.Key(f.TxtBillNo, ChrW(13))
        Dim more As New List(Of Boolean)
        AddHandler f.PDoc.PrintPage, Sub(s, e) more.Add(e.HasMorePages)
        Dim tm As New Timer
        tm.Interval = 100
        ' Closes the preview once both pages are printed; PerformClick below does not return while
        ' it is open.
        AddHandler tm.Tick, Sub() If more.Count = 2 Then f.PPv.Close()
        tm.Start()
        f.PrintToolStripMenuItem.PerformClick()
        tm.Dispose()
        Assert.Equal(New Boolean() {True, False}, more.ToArray())
        f.Dispose()
        CLayer.mainForm.Hide()
    End Sub
End Class
