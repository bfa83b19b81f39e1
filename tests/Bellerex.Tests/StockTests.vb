' Stock Edit and the stock analysis windows, opened from FrmMain's menus, over one bill bought
' through FrmPurch0: I1 (Nokia) batches B1 (5, expired) and B2 (7), I2 (Sony) batch B3 (4).
Public Class StockTests
    Implements IDisposable
    ''' <summary>
    ''' xUnit makes a new instance of this class for each test, so every test gets its own main
    ''' window, database and purchase bill.
    ''' </summary>
    Private main As New FrmMain

    Public Sub New()
        Ui.FreshDb()
        CLayer.executeUpdate("insert into supp_mas values('S1','Sup One','Addr','Place','123','Nil','TIN9','P','D','PA','PP','Cat')")
        CLayer.executeUpdate("insert into item_mas values('I1','Phone','M','Nokia',5,4,1250,'R1','Box','Ph','S1')")
        CLayer.executeUpdate("insert into item_mas values('I2','Charger','C','Sony',5,12,99,'R2','Pkt','Acc','S1')")
        CLayer.loginUser = PersonType.Admin
        CLayer.mainForm = main
        main.Show()
        ' No answers are queued, so every message box from here on closes with Yes if it asks a
        ' question and OK otherwise.
        Ui.Watch()
        Dim p As FrmPurch0 = Open(main.MnuPchEntry)
        p.TxtBillNo.Text = "P1"
        p.TxtSCode.Text = "S1"
        Ui.Key(p.TxtSCode, ChrW(13))
        Ui.Click(p.BtnNew)
        ' Each row is item code, batch, quantity and expiry date. The bought rate is 90 and the
        ' discount 0 for every line.
        For Each l As String() In New String()() {New String() {"I1", "B1", "5", "1-Jan-2020"}, New String() {"I1", "B2", "7", "30-Jun-2030"}, New String() {"I2", "B3", "4", "30-Jun-2030"}}
            p.TxtICode.Text = l(0)
            Ui.Key(p.TxtICode, ChrW(13))
            p.TxtBatch.Text = l(1)
            Ui.Key(p.TxtBatch, ChrW(13))
            p.DtpEDate.Value = CDate(l(3))
            p.TxtIRate.Text = "90"
            p.TxtQty.Text = l(2)
            p.TxtDisc.Text = "0"
            Ui.Click(p.BtnAdd)
        Next
        p.TxtPaid.Text = "0"
        p.spSave()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In main.MdiChildren
            f.Dispose()
        Next
        main.Hide()
    End Sub

    <Fact>
    Public Sub StockEditChangesOneBatch()
        Dim f As FrmStockEdit = Open(main.MnuStockEdit)
        ' The first three rows are read as columns 2, 1 and 4. The rates shown are the 1250 and 99
        ' from item_mas, not the bought rate of 90.
        Assert.Equal("Charger B3 99 Phone B1 1250 Phone B2 1250", String.Join(" ", (From i In Enumerable.Range(0, 3) Select f.dg(i, 2) & " " & f.dg(i, 1) & " " & f.dg(i, 4)).ToArray()))
        ' Sorted as a click on the Batch header sorts it, the grid's second row is B2.
        CType(CType(f.dg.BindingContext(f.dg.DataSource, f.dg.DataMember), CurrencyManager).List, DataView).Sort = "ibatch DESC"
        ' Row 1 of the descending order B3, B2, B1 is B2, and selecting it fills TxtBatch.
        f.dg.CurrentCell = New DataGridCell(1, 0)
        Assert.Equal("B2", f.TxtBatch.Text)
        f.CmbSearch.SelectedIndex = 2
        f.Txt1.Text = "B2"
        Ui.Key(f.Txt1, ChrW(13))
        ' After the search, the grid is bound again with 7 styled columns, and its first row has
        ' B2 in column 1.
        Shows(f.dg, 7, 1, "B2")
        ' The group separator is accepted, and the stock is saved as 1000.
        f.TxtQty.Text = "1,000"
        f.TxtSRate.Text = "1300"
        Ui.Click(f.Button1)
        ' Only B2 changes, so B1 and B3 keep their bought quantities and rates.
        Assert.Equal("B1 5 1250 B2 1000 1300 B3 4 99", Items("select ibatch,cstock,mrp from item_stock order by ibatch"))
    End Sub

    <Fact>
    Public Sub StockAnalysisModesListTheirRows()
        Dim f As FrmStkAna = Open(main.StockAnalysisToolStripMenuItem)
        Ui.Click(f.Button4)
        Assert.Equal("I1 B1 5 I1 B2 7", Grid(f, "icode", "ibatch", "cstock"))
        f.CmbItem.SelectedIndex = 1
        f.CmbSearch.SelectedIndex = 1
        f.TxtSearch.Text = "ch"
        Ui.Click(f.Button4)
        Assert.Equal("I2 B3 4", Grid(f, "icode", "ibatch", "cstock"))
        Shows(f.dg, 11, 0, "I2")
        ' The product view totals I1's batches, 5 + 7 = 12.
        f = Open(main.ProductsAnalysisToolStripMenuItem)
        Ui.Click(f.Button4)
        Assert.Equal("I1 Phone 12", Grid(f, "icode", "iname", "cstock"))
        f = Open(main.ExpiredProductListToolStripMenuItem)
        Ui.Click(f.Button3)
        Ui.Click(f.Button3)
        ' Only B1's 2020 expiry is past, so it is the only row. The 2030 batches are not listed.
        Assert.Equal("I1 B1", Grid(f, "icode", "ibatch"))
        Shows(f.dg, 11, 0, "I1")
    End Sub

    Private Function Open(ByVal item As ToolStripMenuItem) As Form
        item.PerformClick()
        ' The form the click opened is taken to be the newest MDI child.
        Return main.MdiChildren(main.MdiChildren.Length - 1)
    End Function

    ' The grid shows its first row through the table style's columns, after being bound again.
    Private Sub Shows(ByVal dg As DataGrid, ByVal columns As Integer, ByVal column As Integer, ByVal first As String)
        Assert.Equal(columns, dg.TableStyles(0).GridColumnStyles.Count)
        Assert.True(dg.VisibleColumnCount > 0)
        Assert.Equal(first, dg(0, column))
    End Sub

    Private Function Grid(ByVal f As FrmStkAna, ByVal ParamArray cols() As String) As String
        ' Values are joined in row order and then in column order, so two rows of three columns
        ' give six words.
        Return String.Join(" ", (From r As DataRow In CType(f.dg.DataSource, DataSet).Tables("stkana").Rows, c In cols Select CStr(r(c))).ToArray())
    End Function

    Private Function Items(ByVal sql As String) As String
        Return String.Join(" ", (From r As DataRow In CLayer.getDataSet(sql).Tables(0).Rows, v In r.ItemArray Select CStr(v)).ToArray())
    End Function
End Class
