Imports System.Math
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ActiveRptResult
    Inherits ActiveReport3

End Class
