Public Class FrmLogin
    Inherits System.Windows.Forms.Form
End Class
