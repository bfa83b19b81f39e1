''' <summary>
''' The search and date dialogs, Purchase > Modify (FrmPurch1) and the purchase and supplier
''' reports, opened from FrmMain's menus.
''' </summary>
Public Class PurchReportTests
    Private WithEvents tm As Timer
    Private act As Action(Of Form)

    ''' <summary>Runs a on the next visible dialog (search, dates, print) while it is modal.</summary>
    Private Sub OnDialog(ByVal a As Action(Of Form))
        act = a
        tm = New Timer
        tm.Interval = 50
        tm.Start()
    End Sub

    Private Sub tm_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tm.Tick
        For Each f As Form In New ArrayList(Application.OpenForms)
            If (TypeOf f Is FrmSearch Or TypeOf f Is FrmInputBox Or TypeOf f Is PrintPreviewDialog) AndAlso f.Visible Then
                tm.Stop()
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
        Return CLayer.mainForm
    End Function

    Private Sub Supplier(ByVal code As String, ByVal name As String)
        CLayer.executeUpdate("insert into supp_mas (scode,sname,stinno) values ('" & code & "','" & name & "','T-" & code & "')")
    End Sub

    ''' <summary>A one-line purchase bill of qty at rate (no tax), paid in part.</summary>
    Private Sub Purchase(ByVal bill As String, ByVal d As Date, ByVal scode As String, ByVal icode As String, ByVal qty As Double, ByVal rate As Double, ByVal paid As Double)
        Dim sname As String = CLayer.getValue("select sname from supp_mas where scode='" & scode & "'")
        Dim day As String = Format(d, "dd-MMM-yyyy")
        CLayer.executeUpdate("insert into purch_mas values('" & bill & "','" & day & "','" & scode & "','" & sname & "',0)")
        CLayer.executeUpdate("insert into purch_det values('" & bill & "',1,'" & icode & "','K1','Item " & icode & "',20,0," & rate & "," & qty & ",0," & qty * rate & ",0," & qty * rate & ",0,'01-Jan-2030')")
        CLayer.executeUpdate("insert into purch_acc (billno,adate,scode,tamt,pamt,adesc) values('" & bill & "','" & day & "','" & scode & "'," & qty * rate & "," & paid & ",'Bill Amount')")
        If CLayer.check("select * from item_stock where icode='" & icode & "' and ibatch='K1'") Then
            CLayer.executeUpdate("update item_stock set cstock=cstock+" & qty & " where icode='" & icode & "' and ibatch='K1'")
        Else
            CLayer.executeUpdate("insert into item_stock values('" & icode & "','K1','Item " & icode & "'," & rate & ",20,0,0," & qty & ",'01-Jan-2030',0)")
        End If
    End Sub

    ''' <summary>Four bills: on the day before, on the first and on the last day, and on the day after 5-10 Mar 2024.</summary>
    Private Sub FourBills()
        Purchase("B1", #3/4/2024#, "S1", "I1", 1, 100, 0)
        Purchase("B2", #3/5/2024#, "S1", "I1", 2, 100, 50)
        Purchase("B3", #3/10/2024#, "S2", "I2", 1, 300, 300)
        Purchase("B4", #3/11/2024#, "S2", "I2", 1, 300, 0)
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
        Assert.Equal("B2 05-Mar-2024 Alpha Traders 200 50 150|B3 10-Mar-2024 Beta Stores 300 300 0|", Shown(Report(m, m.MnuPBillSumm)))
        Assert.Equal("B2 05-Mar-2024 Alpha Traders 200 50 150|B3 10-Mar-2024 Beta Stores 300 300 0|", Shown(Report(m, m.BillWiseNetDueToolStripMenuItem)))
        m.Hide()
    End Sub

    <Fact>
    Public Sub ItemSummaryTotalsTheItemsBoughtBetweenTheDays()
        Dim m As FrmMain = Main()
        FourBills()
        Purchase("B5", #3/7/2024#, "S2", "I1", 3, 100, 0)
        Dim f As FrmPurchV1 = Report(m, m.MnuPItemSumm)
        Assert.Equal("Total Records :2                  Total Qty :6.00                  Total Amt :800.00", f.LabSum.Text)
        Assert.Equal("I1 Item I1 100 5 500|I2 Item I2 300 1 300|", Shown(f))
        m.Hide()
    End Sub

    <Fact>
    Public Sub NetCreditShowsEachSuppliersDueAndTheTotal()
        Dim m As FrmMain = Main()
        FourBills()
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
End Class
