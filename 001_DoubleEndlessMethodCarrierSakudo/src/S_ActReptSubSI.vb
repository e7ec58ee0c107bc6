' 支柱の荷重検討の小帳票 (未完成: 支柱の帳票の課題で書く)
Public Class S_ActRept_01
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
Public Class S_ActRept_02
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
Public Class S_ActRept_03
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
Public Class S_ActRept_04
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
Public Class S_ActRept_05
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
Public Class S_ActRept_26_1
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
Public Class S_ActRept_26_2
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
