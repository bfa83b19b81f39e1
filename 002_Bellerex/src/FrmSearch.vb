Public Class FrmSearch
    Inherits System.Windows.Forms.Form
    Public c1, c2, c3, i1, i2, i3, sql, data1 As String
End Class
