Partial Public Class ARptNtTowerZakutsuView
    Inherits DataDynamics.ActiveReports.ActiveReport3

End Class
