Partial Public Class ARptShityuuKyoudoA_No3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "フィールド定義"

#End Region

End Class
