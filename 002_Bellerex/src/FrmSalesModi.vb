Public Class FrmSalesModi
    Inherits System.Windows.Forms.Form
End Class
