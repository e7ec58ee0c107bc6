' 支柱の荷重検討の小帳票 (未完成: 支柱の帳票の課題で書く)
Public Class S_ActRept_11
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
Public Class S_ActRept_12
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
Public Class S_ActRept_13
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
Public Class S_ActRept_14
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
Public Class S_ActRept_15
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
Public Class S_ActRept_16_1
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
Public Class S_ActRept_16_2
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
