Imports System.Reflection

' Product, supplier and customer registers opened from FrmMain's menus; their modal dialogs are
' filled and saved from a timer.
Public Class RegisterTests
    Implements IDisposable
    Private main As New FrmMain

    Public Sub New()
        Ui.FreshDb()
        CLayer.executeUpdate("insert into item_mas values('P1','Phone','M1','Nokia',5,4,1250,'R1','Box','Phone','Nil')")
        CLayer.loginUser = PersonType.Admin
        CLayer.mainForm = main
        main.Show()
        Ui.Watch()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In main.MdiChildren
            f.Dispose()
        Next
        main.Hide()
    End Sub

    <Fact>
    Public Sub ProductAddEditCloneDelete()
        Dim m As frmProductManager = Open(main.ToolStripMenuItem3)
        ' The handler is set up before NewButton1 is clicked because the dialog opens modally and
        ' the click does not return until the dialog closes. Button1 saves the typed values, and
        ' BtnClose then shuts the dialog.
        OnDialog(Of frmProducts)(Sub(f)
                                     f.TxtICode.Text = "P2" : f.TxtIDesc.Text = "Torch" : f.CmbIModel.Text = "M2"
                                     f.CmbIManu.Text = "Nokia" : f.CmbCateg.Text = "Light" : f.CmbPack.Text = "Pkt"
                                     f.TxtMStock.Text = "3" : f.TxtTaxP.Text = "5" : f.TxtMrp.Text = "80" : f.CmbLoc.Text = "R2" : f.CmbSupp.Text = "S1"
                                 End Sub, "Button1", "BtnClose")
        Ui.Click(m.NewButton1)
        Usable(m)
        ' The list row follows the register's column order rather than the dialog's field order,
        ' and it shows the MRP of 80 as 80.00.
        Assert.Equal(New String() {"P2", "Torch", "M2", "Pkt", "80.00", "Light", "Nokia", "S1", "5", "3", "R2"}, Row(m.v1.Items(0)))
        Pick(m.v1, 0)
        ' Edit opens the dialog on the picked row, so only the MRP is typed. This time Button1
        ' alone is clicked, and Usable then confirms that the dialog has closed.
        OnDialog(Of frmProducts)(Sub(f) f.TxtMrp.Text = "90", "Button1")
        Ui.Click(m.EditButton2)
        Usable(m)
        Assert.Equal("90.00", m.v1.Items(0).SubItems(4).Text)
        Pick(m.v1, 0)
        ' Clone opens the dialog with P2's values, so changing only the code gives P3 with P2's
        ' name and MRP of 90.
        OnDialog(Of frmProducts)(Sub(f) f.TxtICode.Text = "P3", "Button1", "BtnClose")
        Ui.Click(m.CloneButton8)
        ' The table holds the MRP as 90, while the list above shows 90.00.
        Assert.Equal("P2 Torch 90 P3 Torch 90", Items("select icode,iname,mrp from item_mas where icode<>'P1' order by icode"))
        Assert.Equal("P3", m.v1.Items(1).Text)
        Pick(m.v1, 1)
        ' Delete removes only the selected clone, from both the list and item_mas.
        Ui.Click(m.DeleteButton3)
        Assert.Equal(1, m.v1.Items.Count)
        Assert.Equal("P2", Items("select icode from item_mas where icode<>'P1'"))
    End Sub

    <Fact>
    Public Sub ProductListsFollowTheColumnsAndMayBeEmpty()
        Dim m As frmProductManager = Open(main.ToolStripMenuItem3)
        Dim t As DataTable = CLayer.getDataSet("select * from item_mas").Tables(0)
        ' The column order is the same as in the add test, with 1250 shown as 1,250.00.
        Dim shown() As String = {"P1", "Phone", "M1", "Box", "1,250.00", "Phone", "Nokia", "Nil", "4", "5", "R1"}
        m.fill(t)
        Assert.Equal(shown, Row(m.v1.Items(0)))
        ' Passing a table of distinct categories as well leaves the row text unchanged but places
        ' P1 in a group named Phone.
        m.fill(t, CLayer.getDataSet("select distinct icateg from item_mas").Tables(0))
        Assert.Equal(shown, Row(m.v1.Items(0)))
        Assert.Equal("Phone", m.v1.Items(0).Group.Name)
        ' With no products the filter lists nothing, and Refresh and the stock Search find nothing.
        CLayer.executeUpdate("delete from item_mas")
        ' The register is reopened so that its lists are built from the now empty item_mas.
        m.Dispose()
        m = Open(main.ToolStripMenuItem3)
        Ui.Click(m.Button1)
        Assert.Equal(0, m.v1.Items.Count)
        ' The stock analysis Search (Button4) on an empty item_mas yields an empty result table.
        Dim s As FrmStkAna = Open(main.StockAnalysisToolStripMenuItem)
        Ui.Click(s.Button4)
        Assert.Equal(0, CType(s.dg.DataSource, DataSet).Tables(0).Rows.Count)
    End Sub

    <Theory, InlineData(True), InlineData(False)>
    Public Sub SupplierOrCustomerAddEditCloneDelete(ByVal supplier As Boolean)
        ' True opens the suppliers register over supp_mas and False the customers register over
        ' cust_mas. Both use frmSupplierManager and FrmSupplier, so the same steps test both.
        Dim m As frmSupplierManager = Open(If(supplier, main.SuppliersToolStripMenuItem, main.RegisterToolStripMenuItem1))
        Assert.True(m.Button1.Right <= m.Button1.Parent.ClientSize.Width, "Refresh lies inside its panel")
        Dim table As String = If(supplier, "supp_mas", "cust_mas")
        ' FillPerson sets every field to "A" and the code to S1.
        OnDialog(Of FrmSupplier)(Sub(f) FillPerson(f, "S1"), "Button1", "BtnClose")
        Ui.Click(m.NewButton1)
        Usable(m)
        Pick(m.v1, 0)
        OnDialog(Of FrmSupplier)(Sub(f) f.TxtSName.Text = "Edited", "Button1")
        Ui.Click(m.EditButton2)
        Usable(m)
        ' Only the name was edited, so the place keeps the "A" from FillPerson.
        Assert.Equal("S1 Edited A", Items("select scode,sname,splace from " & table))
        Pick(m.v1, 0)
        OnDialog(Of FrmSupplier)(Sub(f) f.TxtSCode.Text = "S2", "Button1", "BtnClose")
        Ui.Click(m.CloneButton8)
        Assert.Equal("S1 Edited S2 Edited", Items("select scode,sname from " & table & " order by scode"))
        ' Each list row shows the code, the name and four more fields, all "A".
        Assert.Equal("S1 Edited A A A A|S2 Edited A A A A", String.Join("|", New String() {String.Join(" ", Row(m.v1.Items(0))), String.Join(" ", Row(m.v1.Items(1)))}))
        Pick(m.v1, 1)
        Ui.Click(m.DeleteButton3)
        Assert.Equal("S1", Items("select scode from " & table))
        Assert.Equal(1, m.v1.Items.Count)
    End Sub

    <Fact>
    Public Sub DuplicateCodesAreRefused()
        ' P1 already exists from the constructor, so saving another P1 is refused.
        Dim p As frmProductManager = Open(main.ToolStripMenuItem3)
        OnDialog(Of frmProducts)(Sub(f)
                                     f.TxtICode.Text = "P1" : f.TxtIDesc.Text = "Torch" : f.CmbIModel.Text = "M2" : f.CmbIManu.Text = "Nokia"
                                     f.CmbCateg.Text = "Light" : f.CmbPack.Text = "Pkt"
                                 End Sub, "Button1", "BtnClose")
        Ui.Click(p.NewButton1)
        Assert.Contains("Already existing item code.", Ui.Messages)
        Dim s As frmSupplierManager = Open(main.SuppliersToolStripMenuItem)
        ' S1 is inserted directly with only its code, so the supplier dialog's save meets the same
        ' duplicate check.
        CLayer.executeUpdate("insert into supp_mas (scode) values('S1')")
        OnDialog(Of FrmSupplier)(Sub(f) FillPerson(f, "S1"), "Button1", "BtnClose")
        Ui.Click(s.NewButton1)
        Assert.Contains("Already existing Supplier code.", Ui.Messages)
        ' Neither list gained a row, because neither save went through.
        Assert.Equal(0, p.v1.Items.Count + s.v1.Items.Count)
    End Sub

    <Fact>
    Public Sub FrmEditSavesNamePackAndMethodOrCloses()
        Dim m As frmProductManager = Open(main.ToolStripMenuItem3)
        ' Refresh (Button1) loads P1 so that there is a row to pick.
        Ui.Click(m.Button1)
        Pick(m.v1, 0)
        Dim shown As String = ""
        ' The fields' text is captured before editing: t1 to t4 show the code, name, pack and
        ' model of the picked row.
        OnDialog(Of FrmEdit)(Sub(f)
                                 shown = f.t1.Text & " " & f.t2.Text & " " & f.t3.Text & " " & f.t4.Text
                                 f.t2.Text = "Mobile" : f.t3.Text = "Case" : f.t4.Text = "M9"
                             End Sub, "BtnSave")
        DoubleClick(m.v1)
        Usable(m)
        Assert.Equal("P1 Phone Box M1", shown)
        ' The manufacturer stays Nokia, because only name, pack and model come from FrmEdit.
        Assert.Equal("Mobile Case M9 Nokia", Items("select iname,ipack,imodel,imanu from item_mas"))
        ' BtnClose leaves without saving, so the typed "Other" is never stored.
        OnDialog(Of FrmEdit)(Sub(f) f.t2.Text = "Other", "BtnClose")
        DoubleClick(m.v1)
        Usable(m)
        Assert.Equal("Mobile", Items("select iname from item_mas"))
    End Sub

    Private Function Open(ByVal item As ToolStripMenuItem) As Form
        ' The menu item adds a new MDI child, and the newest child is last in MdiChildren.
        item.PerformClick()
        Return main.MdiChildren(main.MdiChildren.Length - 1)
    End Function

    ' Fills the next dialog of type T once it shows (the managers open them modally), then clicks
    ' the named buttons.
    Private Sub OnDialog(Of T As Form)(ByVal fill As Action(Of T), ByVal ParamArray clicks() As String)
        ' The Windows Forms timer ticks on the UI thread, and it keeps ticking while a modal
        ' dialog runs its message loop. That is what lets it reach a dialog whose opening click
        ' has not yet returned.
        Dim tm As New Timer
        tm.Interval = 100
        AddHandler tm.Tick, Sub()
                                ' OpenForms is copied first, because the clicks can close forms
                                ' while the loop is still enumerating.
                                For Each f As Form In New ArrayList(Application.OpenForms)
                                    If TypeOf f Is T AndAlso f.Visible Then
                                        ' The timer is disposed before filling, so the fill and
                                        ' the clicks happen only once.
                                        tm.Dispose()
                                        fill(f)
                                        For Each b As String In clicks
                                            ' Buttons are found by name through reflection. VB
                                            ' exposes designer WithEvents controls as properties,
                                            ' and Friend ones are non-public.
                                            Ui.Click(f.GetType().GetProperty(b, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                                        Next
                                        Return
                                    End If
                                Next
                            End Sub
        tm.Start()
    End Sub

    ' The dialog has closed: the main window and the register behind it take input again.
    Private Sub Usable(ByVal register As Form)
        Assert.True(main.Enabled)
        Assert.True(register.Enabled)
    End Sub

    Private Sub FillPerson(ByVal f As FrmSupplier, ByVal code As String)
        For Each c As Control In New Control() {f.TxtSName, f.TxtSAddr, f.CmbPlace, f.TxtSPhone, f.TxtTinNo, f.TxtPName, f.TxtPDesig, f.TxtPAddr, f.TxtPPhone, f.CmbCateg}
            c.Text = "A"
        Next
        f.TxtSCode.Text = code
    End Sub

    Private Sub Pick(ByVal v As ListView, ByVal i As Integer)
        ' Clearing the selection first leaves exactly row i selected.
        v.SelectedItems.Clear()
        v.Items(i).Selected = True
    End Sub

    Private Sub DoubleClick(ByVal c As Control)
        ' OnDoubleClick is Protected, so it is invoked through reflection to raise DoubleClick
        ' without a mouse.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    Private Function Row(ByVal it As ListViewItem) As String()
        ' The item's own text is its first subitem, so the code column leads the array.
        Return (From s As ListViewItem.ListViewSubItem In it.SubItems Select s.Text).ToArray()
    End Function

    ' The rows of a query as one line, values separated by spaces.
    Private Function Items(ByVal sql As String) As String
        ' Rows are flattened one after another. For example, rows (P2,Torch,90) and (P3,Torch,90)
        ' give "P2 Torch 90 P3 Torch 90".
        Return String.Join(" ", (From r As DataRow In CLayer.getDataSet(sql).Tables(0).Rows, v In r.ItemArray Select CStr(v)).ToArray())
    End Function
End Class
