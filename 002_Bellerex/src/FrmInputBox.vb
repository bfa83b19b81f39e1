Public Class FrmInputBox
    Inherits System.Windows.Forms.Form
    Public s1, s2 As String
    Public Sub New()
    End Sub
    Public Sub New(ByVal title As String, ByVal prompt As String)
    End Sub
    Public Function showDateBox(ByVal title As String, ByVal prompt As String) As Boolean
        Return False
    End Function
End Class
