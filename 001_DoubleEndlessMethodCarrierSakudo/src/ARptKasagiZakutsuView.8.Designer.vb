Partial Public Class ARptKasagiZakutsuView
    Inherits DataDynamics.ActiveReports.ActiveReport3

End Class
