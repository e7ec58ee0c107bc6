' Defines a report on ActiveReport3 that sets up its components in the constructor, after the base
' report is built.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ARptKasagiZakutsuView
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Adds no cleanup of its own, so all disposal is left to the base report.
        MyBase.Dispose(disposing)
    End Sub

End Class
