''' <summary>
''' Form class holding an empty handler with the InitReport event signature for reportDocument1.
''' </summary>
Public Class FrmRptView

    Private Sub reportDocument1_InitReport(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
End Class
