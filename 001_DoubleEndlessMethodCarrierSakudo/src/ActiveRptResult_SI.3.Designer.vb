Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " ActiveReports Designer generated code "

    Friend WithEvents Line50 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line51 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label201 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label202 As DataDynamics.ActiveReports.Label
    Friend WithEvents c_i_p1n As DataDynamics.ActiveReports.Label
    Friend WithEvents Label205 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label206 As DataDynamics.ActiveReports.Label
    Friend WithEvents c_i_p9n As DataDynamics.ActiveReports.Label
    Friend WithEvents Label208 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label209 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label210 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label211 As DataDynamics.ActiveReports.Label
    Friend WithEvents c_i_p8n As DataDynamics.ActiveReports.Label
    Friend WithEvents Label212 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label214 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label215 As DataDynamics.ActiveReports.Label
    Friend WithEvents c_i_w23n As DataDynamics.ActiveReports.Label
    Friend WithEvents Label217 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label218 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label219 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label220 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label221 As DataDynamics.ActiveReports.Label
    Friend WithEvents c_i_Lk1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label224 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label225 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label226 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label227 As DataDynamics.ActiveReports.Label
    Friend WithEvents c_i_wp1n As DataDynamics.ActiveReports.Label
    Friend WithEvents Label229 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label230 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label231 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label232 As DataDynamics.ActiveReports.Label
    Friend WithEvents c_i_Ar As DataDynamics.ActiveReports.Label
    Friend WithEvents Label233 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label234 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label236 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label237 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label238 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label240 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label241 As DataDynamics.ActiveReports.Label
    Friend WithEvents c_i_AH As DataDynamics.ActiveReports.Label
    Friend WithEvents Label242 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label243 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label244 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label245 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label246 As DataDynamics.ActiveReports.Label
    Friend WithEvents c_i_D23N As DataDynamics.ActiveReports.Label
    Friend WithEvents Label248 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label249 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label250 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label247 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label203 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line52 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line53 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line54 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line55 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label216 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label222 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label228 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label251 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label252 As DataDynamics.ActiveReports.Label
    Friend WithEvents c_ii_pchu As DataDynamics.ActiveReports.Label
    Friend WithEvents Label253 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line56 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line57 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line58 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label254 As DataDynamics.ActiveReports.Label
    Friend WithEvents c_ii_i1 As DataDynamics.ActiveReports.Label
    Friend WithEvents c_i_idk As DataDynamics.ActiveReports.Label
    Friend WithEvents Label256 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label255 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label257 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label258 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label259 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label260 As DataDynamics.ActiveReports.Label
    Friend WithEvents a_2_wwsaku As DataDynamics.ActiveReports.Label
    Friend WithEvents Label261 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label262 As DataDynamics.ActiveReports.Label
    Friend WithEvents a_2_l5 As DataDynamics.ActiveReports.Label
#End Region

End Class
