Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Partial Public Class FrmPurch0
    Inherits System.Windows.Forms.Form

End Class
