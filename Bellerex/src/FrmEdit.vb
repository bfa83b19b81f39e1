Public Class FrmEdit
    ''' <summary>
    ''' Saves the name, pack and method of the item whose code is in t1, then closes.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        CLayer.executeUpdate("update item_mas set iname=?,ipack=?,imodel=? where icode=?", Trim(t2.Text), Trim(t3.Text), Trim(t4.Text), t1.Text)
        Me.Close() ' Mono: a modal dialog disposed without Close leaves its owner disabled
        Me.Dispose()
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
