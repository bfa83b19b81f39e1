''' <summary>
''' The search and date dialogs, Purchase > Modify (FrmPurch1) and the purchase and supplier
''' reports, opened from FrmMain's menus.
''' </summary>
Public Class PurchReportTests
    ''' <summary>
    ''' tm polls for the dialog and act is what to do with it. seen is the last form handed to act,
    ''' so a dialog that is still open is not handled twice, as with the nested OnDialog in the
    ''' print test.
    ''' </summary>
    Private WithEvents tm As Timer
    Private act As Action(Of Form)
    Private seen As Form

    ''' <summary>Runs a on the next modal dialog (search, dates, print) but message boxes.</summary>
    Private Sub OnDialog(ByVal a As Action(Of Form))
        ' Called before the click that opens the dialog, since that click blocks until the dialog
        ' closes. A new call replaces act and starts a new timer.
        act = a
        tm = New Timer
        tm.Interval = 50
        tm.Start()
    End Sub

    Private Sub tm_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tm.Tick
        ' The open forms are copied first because act may open or close forms while the loop runs.
        For Each f As Form In New ArrayList(Application.OpenForms)
            ' Message boxes are passed over by their class name.
            If f.Modal AndAlso f.Visible AndAlso f IsNot seen AndAlso f.GetType().Name <> "MessageBoxForm" Then
                ' Stopped before act, which may block in a nested modal loop, so the tick does not
                ' fire again meanwhile.
                tm.Stop()
                seen = f
                act(f)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>Answers the next date dialog with the two dates and OK.</summary>
    Private Sub Dates(ByVal d1 As Date, ByVal d2 As Date)
        OnDialog(Sub(f)
                     Dim fi As FrmInputBox = f
                     fi.DtpFrom.Value = d1
                     fi.DtpTo.Value = d2
                     fi.BtnOk.PerformClick()
                 End Sub)
    End Sub

    Private Function Main() As FrmMain
        Ui.FreshDb()
        Ui.Watch()
        CLayer.mainForm = New FrmMain
        CLayer.mainForm.Show()
        Supplier("S1", "Alpha Traders")
        Supplier("S2", "Beta Stores")
        ' Four items with tax 0 and mrp 12.5, so a bill's total is just quantity times rate.
        For i As Integer = 1 To 4
            CLayer.executeUpdate("insert into item_mas (icode,iname,imodel,ipack,taxp,mrp) values ('I" & i & "','Item I" & i & "','Bar','10 Nos',0,12.5)")
        Next
        Return CLayer.mainForm
    End Function

    Private Sub Supplier(ByVal code As String, ByVal name As String)
        CLayer.executeUpdate("insert into supp_mas (scode,sname,stinno) values ('" & code & "','" & name & "','T-" & code & "')")
    End Sub

    ''' <summary>A bill through Purchase > Entry, paid in part, of lines (item code, qty, rate; batch K1).</summary>
    Private Sub Purchase(ByVal bill As String, ByVal d As Date, ByVal scode As String, ByVal paid As Double, ByVal ParamArray lines() As Object)
        ' Each call opens a new entry window and disposes it after saving, so Array.Find sees only
        ' the current one.
        CLayer.mainForm.MnuPchEntry.PerformClick()
        Dim f As FrmPurch0 = Array.Find(CLayer.mainForm.MdiChildren, Function(x) TypeOf x Is FrmPurch0)
        f.TxtBillNo.Text = bill
        f.DtpBDate.Value = d
        f.TxtSCode.Text = scode
        Ui.Key(f.TxtSCode, ChrW(13))
        Ui.Click(f.BtnNew)
        For i As Integer = 0 To lines.Length - 1 Step 3
            f.TxtICode.Text = lines(i)
            Ui.Key(f.TxtICode, ChrW(13))
            f.TxtBatch.Text = "K1"
            f.TxtIRate.Text = lines(i + 2)
            f.TxtQty.Text = lines(i + 1)
            Ui.Click(f.BtnAdd)
        Next
        f.TxtPaid.Text = paid
        f.spSave()
        f.Dispose()
    End Sub

    ''' <summary>Four bills: on the day before, on the first and on the last day, and on the day after 5-10 Mar 2024.</summary>
    Private Sub FourBills()
        ' B1 leaves 100 owing, B2 200 less 50 = 150, B3 300 fully paid, and B4 300 owing. B1 and
        ' B4 lie one day outside the range the reports ask for.
        Purchase("B1", #3/4/2024#, "S1", 0, "I1", 1, 100)
        Purchase("B2", #3/5/2024#, "S1", 50, "I1", 2, 100)
        Purchase("B3", #3/10/2024#, "S2", 300, "I2", 1, 300)
        Purchase("B4", #3/11/2024#, "S2", 0, "I2", 1, 300)
    End Sub

    ''' <summary>Clicks a report menu (answering its date dialog with 5-10 Mar 2024) and returns the report.</summary>
    Private Function Report(ByVal m As FrmMain, ByVal item As ToolStripMenuItem) As FrmPurchV1
        Dates(#3/5/2024#, #3/10/2024#)
        item.PerformClick()
        For Each f As Form In m.MdiChildren
            If TypeOf f Is FrmPurchV1 Then Return f
        Next
        Return Nothing
    End Function

    ''' <summary>The report's rows as its table style shows them: columns by spaces, rows by "|".</summary>
    Private Function Shown(ByVal f As FrmPurchV1) As String
        Dim g As DataGrid = f.DataGrid1
        Dim s As String = ""
        For Each r As DataRow In CType(g.DataSource, DataSet).Tables(g.DataMember).Rows
            ' Columns come from the table style, so only shown columns appear, in their shown
            ' order.
            For Each c As DataGridColumnStyle In g.TableStyles(g.DataMember).GridColumnStyles
                s &= If(TypeOf r(c.MappingName) Is Date, Format(r(c.MappingName), "dd-MMM-yyyy"), r(c.MappingName)) & " "
            Next
            s = s.TrimEnd() & "|"
        Next
        Ui.Click(f.Button1)
        Return s
    End Function

    <Fact>
    Public Sub BillSummaryAndCreditDetailsListTheBillsOfBothEndDays()
        Dim m As FrmMain = Main()
        FourBills()
        Dim f As FrmPurchV1 = Report(m, m.MnuPBillSumm)
        Assert.Equal("Purchase Bill Summary between 05-Mar-2024 and 10-Mar-2024", f.DataGrid1.CaptionText)
        ' B2 and B3, on the two end days, are included, and the net due list asked for the same
        ' range gives the same rows.
        Assert.Equal("B2 05-Mar-2024 Alpha Traders 200 50 150|B3 10-Mar-2024 Beta Stores 300 300 0|", Shown(f))
        Assert.Equal("B2 05-Mar-2024 Alpha Traders 200 50 150|B3 10-Mar-2024 Beta Stores 300 300 0|", Shown(Report(m, m.BillWiseNetDueToolStripMenuItem)))
        m.Hide()
    End Sub

    <Fact>
    Public Sub ARangeWithNoBillsOpensAnEmptyReport()
        Dim m As FrmMain = Main()
        ' With no bills at all the report still opens, and Shown finds no rows.
        Assert.Equal("", Shown(Report(m, m.MnuPBillSumm)))
        m.Hide()
    End Sub

    <Fact>
    Public Sub ItemSummaryTotalsTheItemsBoughtBetweenTheDays()
        Dim m As FrmMain = Main()
        FourBills()
        ' B5 buys 3 more I1 inside the range. I1 is 2 + 3 = 5 at 100 = 500 and I2 is 1 at 300, so
        ' 2 records, 6 pieces and 800.
        Purchase("B5", #3/7/2024#, "S2", 0, "I1", 3, 100)
        Dim f As FrmPurchV1 = Report(m, m.MnuPItemSumm)
        Assert.Equal("Total Records :2                  Total Qty :6.00                  Total Amt :800.00", f.LabSum.Text)
        Assert.Equal("I1 Item I1 100 5 500|I2 Item I2 300 1 300|", Shown(f))
        m.Hide()
    End Sub

    <Fact>
    Public Sub NetCreditShowsEachSuppliersDueAndTheTotal()
        Dim m As FrmMain = Main()
        FourBills()
        ' This report asks for no dates: S1 owes 100 + 150 = 250 and S2 owes 0 + 300 = 300,
        ' together 550.
        m.NetDueToolStripMenuItem.PerformClick()
        Dim f As FrmPurchV1 = m.MdiChildren(0)
        Assert.Equal("Total Records :2                          Total Due :550.00", f.LabSum.Text)
        Assert.Equal("S1 Alpha Traders 250|S2 Beta Stores 300|", Shown(f))
        m.Hide()
    End Sub

    <Fact>
    Public Sub CancelOnTheDateDialogOpensNoReport()
        Dim m As FrmMain = Main()
        OnDialog(Sub(f) CType(f, FrmInputBox).BtnCancel.PerformClick())
        m.MnuPBillSumm.PerformClick()
        Assert.Empty(m.MdiChildren)
        m.Hide()
    End Sub

    Private Function Modify(ByVal m As FrmMain) As FrmPurch1
        m.MnuPchModify.PerformClick()
        Return m.MdiChildren(0)
    End Function

    Private Function Due(ByVal scode As String) As Double
        Return CLayer.getValue("select sum(tamt-pamt) from purch_summ where scode='" & scode & "'")
    End Function

    Private Function Stock(ByVal icode As String) As Double
        Return CLayer.getValue("select cstock from item_stock where icode='" & icode & "'")
    End Function

    <Fact>
    Public Sub ModifyFindsABillThroughTheSearchAndLoadsIt()
        Dim m As FrmMain = Main()
        FourBills()
        Dim f As FrmPurch1 = Modify(m)
        Dim listed As String = ""
        OnDialog(Sub(d)
                     Dim s As FrmSearch = d
                     ' All four bills are listed under a Supplier Name column. Typing "alpha"
                     ' leaves S1's two bills, and Enter on row 1 picks B2.
                     listed = s.Dg.Columns(1).HeaderText & " " & s.Dg.Rows.Count
                     s.TxtFind.Text = "alpha"
                     listed &= " " & s.Dg.Rows.Count
                     s.Dg.CurrentCell = s.Dg.Rows(1).Cells(0)
                     Ui.KeyDown(s.Dg, Keys.Enter)
                 End Sub)
        Ui.KeyDown(f.TxtBillNo, Keys.F1)
        Assert.Equal("Supplier Name 4 2", listed)
        Assert.Equal("B2", f.TxtBillNo.Text)
        Ui.Key(f.TxtBillNo, ChrW(13))
        ' B2 loads as total 200, paid 50, balance 150, with its one line.
        Assert.Equal("05-Mar-2024 S1 Alpha Traders T-S1 200 50 150", f.DtpBDate.Text & " " & f.TxtSCode.Text & " " & f.TxtSName.Text & " " & f.TxtTinNo.Text & " " & f.TxtGTot.Text & " " & f.TxtPaid.Text & " " & f.TxtBal.Text)
        Assert.Equal(1, f.t.Rows.Count)
        m.Hide()
    End Sub

    <Fact>
    Public Sub SearchClosedWithoutAPickLeavesTheBoxEmptyAndAnUnknownBillIsNotFound()
        Dim m As FrmMain = Main()
        FourBills()
        Dim f As FrmPurch1 = Modify(m)
        f.TxtBillNo.Text = "B1"
        OnDialog(Sub(d) d.Close())
        ' Closing the search window without a pick clears the box even though B1 was typed.
        Ui.Click(f.Button2)
        Assert.Equal("", f.TxtBillNo.Text)
        f.TxtBillNo.Text = "B9"
        Ui.Key(f.TxtBillNo, ChrW(13))
        Assert.Equal("Purchase bill not found...", Ui.Messages(0))
        m.Hide()
    End Sub

    <Fact>
    Public Sub ProductSearchListsMethodPackAndMrp()
        Dim m As FrmMain = Main()
        m.MnuPchEntry.PerformClick()
        Dim p As FrmPurch0 = m.MdiChildren(0)
        Dim shown As String = ""
        OnDialog(Sub(d)
                     Dim s As FrmSearch = d
                     ' Column 2 joins imodel, ipack and mrp, and Enter in the find box picks the
                     ' first row, I1.
                     shown = s.Dg.Columns(2).HeaderText & " " & s.Dg.Rows(0).Cells(2).Value
                     Ui.KeyDown(s.TxtFind, Keys.Enter)
                 End Sub)
        Ui.KeyDown(p.TxtICode, Keys.F1)
        Assert.Equal("Method/Pack/MRP Bar/10 Nos/Rs.12.5", shown)
        Assert.Equal("I1", p.TxtICode.Text)
        m.Hide()
    End Sub

    <Fact>
    Public Sub DeleteEntryLowersTheStockAndRewritesTheBillAmount()
        Dim m As FrmMain = Main()
        ' B1 holds I1 2 x 100 and I2 1 x 300 (500, 100 paid, then 50 more), and B2 holds I1 5 x
        ' 100, so I1's batch K1 has 7 and I2's has 1.
        Purchase("B1", #3/5/2024#, "S1", 100, "I1", 2, 100, "I2", 1, 300)
        Purchase("B2", #3/6/2024#, "S1", 0, "I1", 5, 100)
        CLayer.executeUpdate("insert into purch_acc values('B1','06-Mar-2024','S1',0,50,'Payment','Cash','Nil','1-Jan-1900','Nil')")
        Dim f As FrmPurch1 = Modify(m)
        f.spFindBill("B1")
        ' Row 1, column 0: the I2 line is deleted, leaving 200 with 150 paid, so balance 50. I2's
        ' stock drops to 0, and S1 owes 50 + 500 = 550.
        f.dg.CurrentCell = New DataGridCell(1, 0)
        Ui.Click(f.BtnDelE)
        Assert.Equal("200 50 1", f.TxtGTot.Text & " " & f.TxtBal.Text & " " & f.t.Rows.Count)
        Assert.Equal(7.0, Stock("I1"))
        Assert.Equal(0.0, Stock("I2"))
        Assert.Equal(550.0, Due("S1"))
        f.spFindBill("B1")
        Assert.Equal("I1", f.t.Rows(0)("icode"))
        ' A number typed over the loaded one leaves the delete on the loaded bill.
        f.TxtBillNo.Text = "B2"
        Ui.Click(f.BtnDelE)
        ' B1's remaining I1 line (2) leaves stock, 7 - 2 = 5, and B2 still has its line.
        Assert.Equal(5.0, Stock("I1"))
        Assert.Equal(1.0, CLayer.getValue("select count(*) from purch_det where billno='B2'"))
        m.Hide()
    End Sub

    <Fact>
    Public Sub DeleteBillLowersTheStockAndRemovesTheBill()
        Dim m As FrmMain = Main()
        Purchase("B1", #3/5/2024#, "S1", 100, "I1", 2, 100, "I2", 1, 300)
        Purchase("B2", #3/6/2024#, "S1", 0, "I1", 5, 100)
        Dim f As FrmPurch1 = Modify(m)
        f.spFindBill("B1")
        f.TxtBillNo.Text = "B2"
        ' The loaded B1 is deleted, not the typed B2: its 2 and 1 units leave stock, and S1 owes
        ' only B2's 500.
        Ui.Click(f.BtnDelB)
        Assert.Equal(5.0, Stock("I1"))
        Assert.Equal(0.0, Stock("I2"))
        Assert.Equal(500.0, Due("S1"))
        Assert.Equal(0, CLayer.getValue("select count(*) from purch_det where billno='B1'") + CLayer.getValue("select count(*) from purch_acc where billno='B1'"))
        Assert.Equal("", f.TxtBillNo.Text)
        m.Hide()
    End Sub

    <Fact>
    Public Sub PrintPreviewsTheBillThreeLinesAPage()
        Dim m As FrmMain = Main()
        Purchase("B1", #3/5/2024#, "S1", 0, "I1", 1, 10, "I2", 1, 20, "I3", 1, 30, "I4", 1, 40)
        Dim f As FrmPurch1 = Modify(m)
        f.spFindBill("B1")
        Dim previewed As New List(Of Boolean)
        AddHandler f.PDoc.PrintPage, Sub(s, e) previewed.Add(f.PDoc.PrintController.IsPreview)
        ' The first dialog arms a second handler and is then accepted through its AcceptButton;
        ' the next dialog is closed after Ui.Pump(500). Four lines at three a page give two
        ' previewed pages.
        OnDialog(Sub(d)
                     OnDialog(Sub(p)
                                  Ui.Pump(500)
                                  p.Close()
                              End Sub)
                     d.AcceptButton.PerformClick()
                 End Sub)
        Ui.Click(f.Button1)
        Assert.Equal(New Boolean() {True, True}, previewed.ToArray())
        m.Hide()
    End Sub
End Class
