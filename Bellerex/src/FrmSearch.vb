''' <summary>
''' Lists "select c1,c2" & sql with the captions i1, i2, i3, narrows the list on c1 and c2 as the
''' user types, and on a pick (double-click or Enter) sets data1 to the row's c1 and closes.
''' </summary>
Public Class FrmSearch
    Public c1, c2, c3, i1, i2, i3, sql, data1 As String
    Dim dv As DataView

    Private Sub FrmSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dv = CLayer.getDataSet("select " & c1 & "," & c2 & sql).Tables(0).DefaultView
        Dg.DataSource = dv
        Dim cap() As String = {i1, i2, i3}
        For i As Integer = 0 To Math.Min(2, Dg.Columns.Count - 1)
            If cap(i) <> "" Then Dg.Columns(i).HeaderText = cap(i)
        Next
    End Sub

    Private Sub FrmSearch_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Mono: a closed dialog left owned reaches its owner from the finalizer and fails there.
        Owner = Nothing
    End Sub

    Private Sub TxtFind_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtFind.TextChanged
        Dim s As String = Replace(TxtFind.Text, "'", "''")
        dv.RowFilter = "convert(" & c1 & ",'System.String') like '%" & s & "%' or convert(" & c2 & ",'System.String') like '%" & s & "%'"
    End Sub

    Private Sub Pick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dg.DoubleClick
        If Dg.CurrentRow IsNot Nothing Then
            data1 = Dg.CurrentRow.Cells(0).Value.ToString
            Me.Close()
        End If
    End Sub

    Private Sub EnterKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Dg.KeyDown, TxtFind.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Pick(sender, e)
        End If
    End Sub
End Class
