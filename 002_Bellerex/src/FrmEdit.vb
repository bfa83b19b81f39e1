Public Class FrmEdit
    Inherits System.Windows.Forms.Form
    Friend t1, t2, t3, t4 As New TextBox
End Class
