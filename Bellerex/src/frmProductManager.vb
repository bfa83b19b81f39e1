Imports System.Data.OleDb
Public Class frmProductManager
    ''' <summary>
    ''' Search columns, indexed by CmbSearch.SelectedIndex, so their order must match that combo
    ''' box's item order.
    ''' </summary>
    Dim cnames() As String = {"icode", "iname"}
    ''' <summary>
    ''' Filter columns, indexed by CmbFilter.SelectedIndex. Index 0 (imanu) is what the form starts
    ''' with.
    ''' </summary>
    Dim cnamef() As String = {"imanu", "imodel", "icateg", "ipack", "psupp", "locn", "taxp"}
    ''' <summary>
    ''' Sort columns, indexed by CmbSort.SelectedIndex. The first two match cnames and the rest
    ''' match cnamef.
    ''' </summary>
    Dim cnamet() As String = {"icode", "iname", "imanu", "imodel", "icateg", "ipack", "psupp", "locn", "taxp"}
    Private Sub frmProductManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting CmbFilter's index raises its SelectedIndexChanged, which fills CmbItem. The
        ' Refresh query reads CmbItem's text.
        CmbSort.SelectedIndex = 0
        CmbFilter.SelectedIndex = 0
        CmbSearch.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Runs the search, filter and sort query, then fills v1 with one row per record, in the same
    ''' column order as both fill overloads.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        pb.Value += 3
        HelpStatusLabel1.Text = "Loading Records ..."
        Cursor = Cursors.WaitCursor
        Dim ds As DataSet = New DataSet
        ' The search text gets a trailing % for a prefix match. The filter value has no wildcard,
        ' so it matches exactly unless it holds % or _, and it is empty when the filter column has
        ' no values. Quotes are doubled so a name like O'Neil stays one literal.
        ds = CLayer.getDataSet("select * from item_mas where " + cnames(CmbSearch.SelectedIndex) + " like '" + TxtSearch.Text.Replace("'", "''") + "%' and " + cnamef(CmbFilter.SelectedIndex) + " like '" + CmbItem.Text.Replace("'", "''") + "' " + _
        " order by " + cnamet(CmbSort.SelectedIndex))
        pb.Value += 3
        Dim table As DataTable = ds.Tables(0)
        pb.Value += 4
        v1.Items.Clear()
        ' The extra 10 covers the 3 + 3 + 4 already added to pb before the loop. With 5 rows,
        ' Maximum is 15 and the value reaches exactly 15 after the loop.
        pb.Maximum = table.Rows.Count + 10
        For rowIndex As Integer = 0 To table.Rows.Count - 1
            Dim row As DataRow = table.Rows(rowIndex)
            Dim vli As New ListViewItem(row("icode").ToString)
            vli.SubItems.Add(row("iname"))
            vli.SubItems.Add(row("imodel"))
            vli.SubItems.Add(row("ipack"))
            vli.SubItems.Add(Format(row("mrp"), "##,###.00"))
            vli.SubItems.Add(row("icateg"))
            vli.SubItems.Add(row("imanu"))
            vli.SubItems.Add(row("psupp"))
            vli.SubItems.Add(row("taxp"))
            vli.SubItems.Add(row("mstock"))
            vli.SubItems.Add(row("locn"))
            v1.Items.Add(vli)
            pb.Value += 1
        Next
        ' The row count goes to the status bar, and pb is reset to 0 so the next search starts
        ' from empty.
        CountStatusLabel1.Text = table.Rows.Count
        pb.Value = 0
        Cursor = Cursors.Default
        HelpStatusLabel1.Text = "Product Manager Ready."

    End Sub
    ''' <summary>
    ''' Builds one ListViewGroup per row of t2, named and keyed by its first column. Each row of t1
    ''' is then placed in the group whose key equals its icateg, so every icateg in t1 must appear
    ''' in t2's first column.
    ''' </summary>
    Sub fill(ByVal t1 As DataTable, ByVal t2 As DataTable)
        v1.Items.Clear()
        For rowIndex As Integer = 0 To t2.Rows.Count - 1
            Dim groupRow As DataRow = t2.Rows(rowIndex)
            Dim grp As New ListViewGroup(groupRow(0).ToString, groupRow(0).ToString)
            v1.Groups.Add(grp)
        Next
        For rowIndex As Integer = 0 To t1.Rows.Count - 1
            Dim row As DataRow = t1.Rows(rowIndex)
            ' The lookup is by group key, which is the value taken from t2's first column.
            Dim grp As ListViewGroup = v1.Groups.Item(row("icateg"))
            Dim vli As New ListViewItem(row("icode").ToString)
            vli.SubItems.Add(row("iname"))
            vli.SubItems.Add(row("imodel"))
            vli.SubItems.Add(row("ipack"))
            vli.SubItems.Add(Format(row("mrp"), "##,###.00"))
            vli.SubItems.Add(row("icateg"))
            vli.SubItems.Add(row("imanu"))
            vli.SubItems.Add(row("psupp"))
            vli.SubItems.Add(row("taxp"))
            vli.SubItems.Add(row("mstock"))
            vli.SubItems.Add(row("locn"))
            grp.Items.Add(vli)
            v1.Items.Add(vli)
            v1.Groups.Add(grp)
        Next
    End Sub
    ''' <summary>
    ''' Fills v1 from a table the caller supplies, using the same columns as the search button.
    ''' Unlike Button1_Click it does not change the cursor or status text.
    ''' </summary>
    Public Sub fill(ByVal t1 As DataTable)
        v1.Items.Clear()
        ' pb's value is not reset before the loop. It only returns to 0 at the end.
        pb.Maximum = t1.Rows.Count + 10
        For rowIndex As Integer = 0 To t1.Rows.Count - 1
            Dim row As DataRow = t1.Rows(rowIndex)
            Dim vli As New ListViewItem(row("icode").ToString)
            vli.SubItems.Add(row("iname"))
            vli.SubItems.Add(row("imodel"))
            vli.SubItems.Add(row("ipack"))
            vli.SubItems.Add(Format(row("mrp"), "##,###.00"))
            vli.SubItems.Add(row("icateg"))
            vli.SubItems.Add(row("imanu"))
            vli.SubItems.Add(row("psupp"))
            vli.SubItems.Add(row("taxp"))
            vli.SubItems.Add(row("mstock"))
            vli.SubItems.Add(row("locn"))
            v1.Items.Add(vli)
            pb.Value += 1
        Next
        CountStatusLabel1.Text = t1.Rows.Count
        pb.Value = 0
    End Sub

    Private Sub v1_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles v1.ColumnClick
        ' Shows the index of the clicked column.
        MsgBox(e.Column.ToString())
    End Sub

    ''' <summary>
    ''' Opens FrmEdit with the selected row's code and name. SubItems(3) (pack) goes to t3 and
    ''' SubItems(2) (model) goes to t4.
    ''' </summary>
    Private Sub v1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles v1.DoubleClick
        If v1.SelectedItems.Count > 0 Then
            Dim editForm As FrmEdit = New FrmEdit
            editForm.t1.Text = v1.SelectedItems(0).Text
            editForm.t2.Text = v1.SelectedItems(0).SubItems(1).Text
            editForm.t3.Text = v1.SelectedItems(0).SubItems(3).Text
            editForm.t4.Text = v1.SelectedItems(0).SubItems(2).Text
            editForm.ShowDialog()

        End If
    End Sub

    ''' <summary>
    ''' One handler serves four buttons and picks the action by comparing sender with each button.
    ''' </summary>
    Private Sub NewButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewButton1.Click, EditButton2.Click, DeleteButton3.Click, CloneButton8.Click
        If sender Is NewButton1 Then
            Dim pf As New frmProducts
            pf.parent1 = Me
            pf.Clear()
            pf.Text = "New Prodect"
            pf.Tag = "Add"
            pf.ShowDialog()

        ElseIf sender Is EditButton2 Then
            If v1.SelectedItems.Count > 0 Then
                Dim pf As New frmProducts
                pf.parent1 = Me
                ' Edit loads the selected code into frmProducts and disables the code box, so the
                ' key cannot change.
                pf.Find(v1.SelectedItems(0).Text)
                pf.Tag = "Edit"
                pf.Text = "Edit Product-" + v1.SelectedItems(0).Text
                pf.TxtICode.Enabled = False
                pf.ShowDialog()
                ' If frmProducts set LVI, the selected row is replaced in place. The index is read
                ' after the dialog closes, so it relies on the selection still being the same.
                If Not pf.LVI Is Nothing Then
                    v1.Items(v1.SelectedIndices(0)) = pf.LVI
                End If
            End If
        ElseIf sender Is DeleteButton3 Then
            If v1.SelectedItems.Count > 0 Then
                delete(v1.SelectedItems(0))
            End If
        ElseIf sender Is CloneButton8 Then
            If v1.SelectedItems.Count > 0 Then
                Dim pf As New frmProducts
                pf.parent1 = Me
                pf.Text = "Clone Item " + v1.SelectedItems(0).Text
                ' Clone loads the selected product's fields and then blanks the code, so the copy
                ' must be saved under a new code. Tag and the save button are set to "Add", as for
                ' a new product.
                pf.Find(v1.SelectedItems(0).Text)
                pf.TxtICode.Text = ""
                pf.Text = "Clone Product-" + v1.SelectedItems(0).Text
                pf.Tag = "Add"
                pf.BtnSave.Text = "Add"
                pf.ShowDialog()

            End If
        End If
    End Sub
    ''' <summary>
    ''' Deletes only when the logged-in user is Admin and the user confirms. The row is removed from
    ''' v1 after the delete statement runs, keyed by icode with its quotes doubled.
    ''' </summary>
    Sub delete(ByVal x As ListViewItem)
        If Not CLayer.loginUser = PersonType.Admin Then
            MsgBox("Permission denied ", MsgBoxStyle.Exclamation, "Security")
            Exit Sub
        End If
        If MsgBox("Are you sure to delete this product ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete " + x.Text) = MsgBoxResult.Yes Then
            Dim query As String
            query = "delete from  item_mas where icode='" + x.Text.Replace("'", "''") + "'"
            CLayer.executeUpdate(query)
            v1.Items.Remove(x)
        End If
    End Sub

    Private Sub CmbFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbFilter.SelectedIndexChanged
        ' Lists each distinct value of the chosen filter column in sorted order.
        Dim reader As OleDbDataReader = CLayer.exeSelect("select distinct " + cnamef(CmbFilter.SelectedIndex) + " from item_mas order by " + cnamef(CmbFilter.SelectedIndex))
        CmbItem.Items.Clear()
        While reader.Read
            CmbItem.Items.Add(reader(0))
            ' This runs on every row, so the first value ends up selected. With no rows, CmbItem
            ' stays empty and the search filters on an empty string.
            CmbItem.SelectedIndex = 0
        End While
        reader.Close()
    End Sub

    Private Sub CmbSearch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSearch.SelectedIndexChanged

    End Sub

    Private Sub TxtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged

    End Sub
End Class
