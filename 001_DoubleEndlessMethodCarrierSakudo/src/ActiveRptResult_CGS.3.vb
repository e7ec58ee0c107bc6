Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
