Partial Public Class ARptNtTowerZakutsuView
    Inherits Global.DataDynamics.ActiveReports.ActiveReport3

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
