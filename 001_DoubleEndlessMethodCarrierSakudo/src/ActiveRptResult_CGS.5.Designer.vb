Imports System.ComponentModel
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "ActiveReport Designer generated code"
    Friend WithEvents Label407 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label408 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line103 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line104 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line105 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line106 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line107 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line108 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line113 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line114 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line115 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label409 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label410 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label411 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label412 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label413 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label414 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line116 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line117 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line118 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line119 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label415 As DataDynamics.ActiveReports.Label
    Friend WithEvents φ1_hssaku1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label416 As DataDynamics.ActiveReports.Label
    Friend WithEvents φ1_arufa As DataDynamics.ActiveReports.Label
    Friend WithEvents Label417 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label418 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line120 As DataDynamics.ActiveReports.Line
    Friend WithEvents φ1_hssaku2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label419 As DataDynamics.ActiveReports.Label
    Friend WithEvents φ1_hmsaku As DataDynamics.ActiveReports.Label
    Friend WithEvents Label421 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label422 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label423 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label424 As DataDynamics.ActiveReports.Label
    Friend WithEvents i_T1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label425 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label426 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line121 As DataDynamics.ActiveReports.Line
    Friend WithEvents sf_ta As DataDynamics.ActiveReports.Label
    Friend WithEvents sf_hsakutmax As DataDynamics.ActiveReports.Label
    Friend WithEvents Label427 As DataDynamics.ActiveReports.Label
    Friend WithEvents sf_sf2 As DataDynamics.ActiveReports.Label
    Friend WithEvents lblSyuAnzen As DataDynamics.ActiveReports.Label
    Friend WithEvents Label429 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label430 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label431 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label432 As DataDynamics.ActiveReports.Label
    Friend WithEvents w_wschu As DataDynamics.ActiveReports.Label
    Friend WithEvents Label434 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label435 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label437 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label436 As DataDynamics.ActiveReports.Label
    Friend WithEvents T0_twchu As DataDynamics.ActiveReports.Label
    Friend WithEvents Label438 As DataDynamics.ActiveReports.Label
    Friend WithEvents n_nchu As DataDynamics.ActiveReports.Label
    Friend WithEvents Label440 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label441 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line122 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label442 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label443 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label444 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label445 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label446 As DataDynamics.ActiveReports.Label
    Friend WithEvents z1_zchu As DataDynamics.ActiveReports.Label
    Friend WithEvents Label447 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label448 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label449 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label450 As DataDynamics.ActiveReports.Label
    Friend WithEvents s1_schu As DataDynamics.ActiveReports.Label
    Friend WithEvents Label451 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label452 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label453 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line127 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label454 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label455 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line128 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line129 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line130 As DataDynamics.ActiveReports.Line
#End Region

End Class
