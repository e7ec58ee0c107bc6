Partial Public Class ARptNtTowerZakutsuView
    Inherits Global.DataDynamics.ActiveReports.ActiveReport3

End Class
