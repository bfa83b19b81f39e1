Public Class FrmBills
    Inherits System.Windows.Forms.Form
    Public frmType As PersonType
    Public Sub personSetUp()
    End Sub
End Class
