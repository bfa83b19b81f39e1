''' <summary>
''' Lists suppliers or customers in the list view v1, depending on frmType, and opens FrmSupplier
''' dialogs to add, edit, clone or delete them. Button1 builds a prefix-match query on supp_mas or
''' cust_mas from the two combo boxes and the filter text, then refills v1 while stepping the
''' progress bar pb. The edit paths replace the selected row with the dialog's LVI when it comes
''' back set. The add and clone paths pass this form as parent1 instead. frmType should be set
''' before the form is used, since the query, delete and dialogs all read it.
''' </summary>
Public Class frmSupplierManager
    Public frmType As PersonType = Nothing


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        pb.Value += 3
        If CmbSort.SelectedIndex < 0 Then CmbSort.SelectedIndex = 0
        If CmbFilter.SelectedIndex < 0 Then CmbFilter.SelectedIndex = 0

        ' One array serves both the filter and the sort, so the combo items must follow this
        ' column order. For example, filter index 1 with text "Ab" gives "sname like 'Ab%'".
        ' Single quotes in the text are doubled.
        Dim sorts() As String = {"scode", "sname", "splace", "sphone"}
        Dim ds As New DataSet
        ' Any frmType other than Supplier reads cust_mas.
        If frmType = PersonType.Supplier Then
            ds = getDataSet("select * from supp_mas where " & sorts(CmbFilter.SelectedIndex) & " like '" & TxtFilter.Text.Replace("'", "''") & "%' order by " & sorts(CmbSort.SelectedIndex))
        Else
            ds = getDataSet("select * from cust_mas where " & sorts(CmbFilter.SelectedIndex) & " like '" & TxtFilter.Text.Replace("'", "''") & "%' order by " & sorts(CmbSort.SelectedIndex))
        End If

        pb.Value += 3
        Dim dt As DataTable = ds.Tables(0)
        pb.Value += 4
        v1.Items.Clear()
        ' The bar already holds 10 (3+3+4) and each row adds 1, so for 5 rows the value ends at
        ' exactly 15, the new Maximum.
        pb.Maximum = dt.Rows.Count + 10
        For i = 0 To dt.Rows.Count - 1
            Dim dr As DataRow = dt.Rows(i)
            ' The scode column becomes the item text, which edit, clone and delete later use as
            ' the record key.
            Dim it As New ListViewItem(dr("scode").ToString)
            it.SubItems.Add(dr("sname"))
            it.SubItems.Add(dr("splace"))
            it.SubItems.Add(dr("sphone"))
            it.SubItems.Add(dr("pname"))
            it.SubItems.Add(dr("pphone"))
            v1.Items.Add(it)
            pb.Value += 1
        Next
        Me.CountStatusLabel1.Text = dt.Rows.Count
        pb.Value = 0
    End Sub

    Private Sub frmSupplierManager_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' This runs each time the form regains focus, such as after a dialog closes, so the sort
        ' and filter choices go back to the first column.
        CmbSort.SelectedIndex = 0
        CmbFilter.SelectedIndex = 0
    End Sub

    Private Sub frmSupplierManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CmbSort.SelectedIndex = 0
        CmbFilter.SelectedIndex = 0
    End Sub

    Private Sub NewButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewButton1.Click, EditButton2.Click, CloneButton8.Click, DeleteButton3.Click
        If sender Is NewButton1 Then
            Dim obj As New FrmSupplier
            obj.frmType = frmType
            obj.personSetUp()
            obj.Clear()
            obj.parent1 = Me
            ' Tag tells FrmSupplier which mode to save in; clone also uses "Add".
            obj.Tag = "Add"
            obj.ShowDialog()
        ElseIf sender Is EditButton2 Then
            If v1.SelectedItems.Count > 0 Then
                Dim obj As New FrmSupplier
                obj.frmType = frmType
                ' LVI is cleared so only a value the dialog sets replaces the row below.
                obj.LVI = Nothing
                obj.personSetUp()
                obj.find(v1.SelectedItems(0).Text)
                obj.Tag = "Edit"
                obj.Text = "Edit " & v1.SelectedItems(0).Text
                ' The code is the key passed to find, so it is locked while editing.
                obj.TxtSCode.Enabled = False
                obj.ShowDialog()
                If Not obj.LVI Is Nothing Then v1.Items(v1.SelectedIndices(0)) = obj.LVI
            End If
        ElseIf sender Is CloneButton8 Then
            If v1.SelectedItems.Count > 0 Then
                Dim obj As New FrmSupplier
                obj.frmType = frmType
                obj.personSetUp()
                obj.find(v1.SelectedItems(0).Text)
                obj.Tag = "Add"
                obj.Text = "Clone " & v1.SelectedItems(0).Text
                ' Clone keeps the loaded fields but blanks the code, so the copy is saved as a new
                ' record under a new code.
                obj.TxtSCode.Text = ""
                obj.parent1 = Me
                obj.ShowDialog()
            End If
        ElseIf sender Is DeleteButton3 Then
            If v1.SelectedItems.Count > 0 Then delete(v1.SelectedItems(0))
        End If
    End Sub

    Public Sub delete(ByVal x As ListViewItem)
        ' Only an Admin login may delete; anyone else gets a message and nothing changes.
        If Not loginUser = PersonType.Admin Then
            MsgBox("Permission denied ", MsgBoxStyle.Exclamation, "Security")
            Exit Sub
        End If
        If frmType = PersonType.Supplier Then
            Dim sql As String = "delete from supp_mas where scode='" & x.Text.Replace("'", "''") & "'"
            Dim msg As String = "Do you want to delete Supplier details ?"
            If MsgBox(msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Delete " & x.Text) = MsgBoxResult.Yes Then
                executeUpdate(sql)
                ' The row leaves the list only after the user confirms and executeUpdate has run.
                v1.Items.Remove(x)
            End If
        ElseIf frmType = PersonType.Customer Then
            Dim sql As String = "delete from cust_mas where scode='" & x.Text.Replace("'", "''") & "'"
            Dim msg As String = "Do you want to delete Customer details ?"
            If MsgBox(msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Delete " & x.Text) = MsgBoxResult.Yes Then
                executeUpdate(sql)
                v1.Items.Remove(x)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Double-click repeats the Edit button's path on the first selected row.
    ''' </summary>
    Private Sub v1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles v1.DoubleClick
        If v1.SelectedItems.Count > 0 Then
            Dim obj As New FrmSupplier
            obj.frmType = frmType
            obj.LVI = Nothing
            obj.personSetUp()
            obj.find(v1.SelectedItems(0).Text)
            obj.Tag = "Edit"
            obj.Text = "Edit " & v1.SelectedItems(0).Text
            obj.TxtSCode.Enabled = False
            obj.ShowDialog()
            If Not obj.LVI Is Nothing Then v1.Items(v1.SelectedIndices(0)) = obj.LVI
        End If
    End Sub
End Class
