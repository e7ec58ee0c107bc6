Option Strict Off
Option Explicit On

Partial Public Class ActiveRptResult_CGS
	Inherits DataDynamics.ActiveReports.ActiveReport3
#Region "デザイナで作成されたコード"
	Friend WithEvents Line131 As DataDynamics.ActiveReports.Line
	Friend WithEvents Label456 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label457 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label458 As DataDynamics.ActiveReports.Label
	Friend WithEvents φ1_mchu As DataDynamics.ActiveReports.Label
	Friend WithEvents Label460 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label461 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label462 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label463 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label464 As DataDynamics.ActiveReports.Label
	Friend WithEvents t1_tchu As DataDynamics.ActiveReports.Label
	Friend WithEvents Label465 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label466 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label468 As DataDynamics.ActiveReports.Label
	Friend WithEvents Line132 As DataDynamics.ActiveReports.Line
	Friend WithEvents Label469 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label470 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label471 As DataDynamics.ActiveReports.Label
	Friend WithEvents H_e_delechu As DataDynamics.ActiveReports.Label
	Friend WithEvents Label472 As DataDynamics.ActiveReports.Label
	Friend WithEvents Line133 As DataDynamics.ActiveReports.Line
	Friend WithEvents Label473 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label474 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label475 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label476 As DataDynamics.ActiveReports.Label
	Friend WithEvents Line134 As DataDynamics.ActiveReports.Line
	Friend WithEvents Line135 As DataDynamics.ActiveReports.Line
	Friend WithEvents Line136 As DataDynamics.ActiveReports.Line
	Friend WithEvents Line137 As DataDynamics.ActiveReports.Line
	Friend WithEvents Label477 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label478 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label479 As DataDynamics.ActiveReports.Label
	Friend WithEvents Line138 As DataDynamics.ActiveReports.Line
	Friend WithEvents Label480 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label481 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label482 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label483 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label484 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label485 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label486 As DataDynamics.ActiveReports.Label
	Friend WithEvents εe_eechu As DataDynamics.ActiveReports.Label
	Friend WithEvents PageBreak6 As DataDynamics.ActiveReports.PageBreak
	Friend WithEvents Label406 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label420 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label433 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label459 As DataDynamics.ActiveReports.Label
	Friend WithEvents Line139 As DataDynamics.ActiveReports.Line
	Friend WithEvents Label488 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label489 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label490 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label491 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label492 As DataDynamics.ActiveReports.Label
	Friend WithEvents d_l6 As DataDynamics.ActiveReports.Label
	Friend WithEvents Line140 As DataDynamics.ActiveReports.Line
	Friend WithEvents Line141 As DataDynamics.ActiveReports.Line
	Friend WithEvents Line142 As DataDynamics.ActiveReports.Line
	Friend WithEvents Line143 As DataDynamics.ActiveReports.Line
	Friend WithEvents Label495 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label496 As DataDynamics.ActiveReports.Label
	Friend WithEvents Line144 As DataDynamics.ActiveReports.Line
	Friend WithEvents Label497 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label498 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label499 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label500 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label501 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label493 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label494 As DataDynamics.ActiveReports.Label
	Friend WithEvents Line145 As DataDynamics.ActiveReports.Line
	Friend WithEvents Label502 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label503 As DataDynamics.ActiveReports.Label
	Friend WithEvents εd_ED As DataDynamics.ActiveReports.Label
	Friend WithEvents Label505 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label506 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label507 As DataDynamics.ActiveReports.Label
	Friend WithEvents Line146 As DataDynamics.ActiveReports.Line
	Friend WithEvents Label508 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label509 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label510 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label511 As DataDynamics.ActiveReports.Label
#End Region
End Class
