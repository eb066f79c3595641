Partial Public Class ActiveRptResult
    Inherits DataDynamics.ActiveReports.ActiveReport3
	Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
End Class
