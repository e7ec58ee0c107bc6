' Shows the results of a strength check in two parts: a safety-factor check (sf1 against sf) and
' two compressive-stress checks (σc and σcb against σca). Nothing is calculated here. The form
' reads conditions from g_sShityuKyoudJoken and finished results from g_sShityuKekkaSI or
' g_sShityuKekkaCGS, picking the object by the inherited IsSiView flag. Each refresh goes through
' ViewChange. It runs once from the public constructor and again whenever rdoSi changes.
Imports NtTower
Imports NtWire

Public Class FrmShityuuKyoudoResultA
    Inherits FrmShityuuKajyuuResult

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Guards the rdoSi handler. WinForms can raise CheckedChanged while InitializeComponent sets
    ''' up the radio button, before the labels and buttons exist. The flag becomes True only after
    ''' InitializeComponent returns, so ViewChange never runs on a half-built form.
    ''' </summary>
    Private _IsInitializeComponentEnd As Boolean = False
    Private ReadOnly Property IsInitializeComponentEnd() As Boolean
        Get
            Return Me._IsInitializeComponentEnd
        End Get
    End Property
    ''' <summary>
    ''' Unlike the public constructor, this one never calls ViewChange. The labels keep their
    ''' designer text until rdoSi changes.
    ''' </summary>
    Protected Sub New()
        MyBase.New()

        Me.InitializeComponent()
        _IsInitializeComponentEnd = True
        '    InitializeComponent() の呼び出しの後で初期化を追加します。
    End Sub
    ''' <summary>
    ''' inputSI is passed straight to the base constructor. ViewChange runs only after the flag is
    ''' set, so the first display already uses the chosen unit system.
    ''' </summary>
    Public Sub New(ByVal inputSI As Boolean)
        MyBase.new(inputSI)

        Me.InitializeComponent()
        _IsInitializeComponentEnd = True
        '    InitializeComponent() の呼び出しの後で初期化を追加します。
        Me.ViewChange()
    End Sub

#End Region

    ''' <summary>
    ''' Every change of rdoSi redraws both result sections and re-evaluates the print buttons,
    ''' rather than updating only the labels that depend on units.
    ''' </summary>
    Private Sub rdoSi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSi.CheckedChanged
        If Me.IsInitializeComponentEnd Then
            Me.ViewChange()
        End If

    End Sub
    ''' <summary>
    ''' Fills the labels first, then sets the print buttons. Printing availability always comes from
    ''' g_sShityuKekkaSI.IsAllResult, even in the CGS view. Only the IsSiView value passed to it
    ''' changes with the view. Both print buttons always share the same enabled state.
    ''' </summary>
    Private Sub ViewChange()
        Me.ViewChangeShisenResult()
        Me.ViewChangeShityuuResult()

        Dim IsPrintOK As Boolean
        IsPrintOK = g_sShityuKekkaSI.IsAllResult(Me.IsSiView)
        Me.btnPrint.Enabled = IsPrintOK
        Me.btnAllPrint.Enabled = IsPrintOK

    End Sub
    ''' <summary>
    ''' The required factor (ShisenAnzenritsu) has no unit, so it is read from the conditions object
    ''' in both branches and shown with one decimal. The achieved factor is shown with two decimals.
    ''' </summary>
    Private Sub ViewChangeShisenResult()
        Me.lblShisenNeedAnritsu.Text = g_sShityuKyoudJoken.ShisenAnzenritsu.ToString("0.0")
        Me.lblShisenVer.Text = g_sShityuKyoudJoken.ShisenVertical.WireViewName
        ' Whether the row reads OK or Not OK follows the stored shisenSGVerResult flag, not a
        ' comparison made here. For example, 3.456 against 2.5 with the flag True gives "∴ sf1(=
        ' 3.46 ) > sf(= 2.5 ) ～ OK" in black. With the flag False, the ≦ form is shown in red.
        If Me.IsSiView Then
            'SI単位系の場合
            Me.lblShisenVerHasseiAnritsu.Text = g_sShityuKekkaSI.shisenSGAnritsuVer.ToString("0.00")
            If g_sShityuKekkaSI.shisenSGVerResult Then
                Me.lblShisenVerResult.Text = String.Format("∴ sf1(= {0} ) > sf(= {1} )     ～ OK", _
                                                    g_sShityuKekkaSI.shisenSGAnritsuVer.ToString("0.00"), _
                                                    g_sShityuKyoudJoken.ShisenAnzenritsu.ToString("0.0"))
                Me.lblShisenVerResult.ForeColor = Color.Black
            Else
                Me.lblShisenVerResult.Text = String.Format("∴ sf1(= {0} ) ≦ sf(= {1} )     ～ Not OK", _
                                                    g_sShityuKekkaSI.shisenSGAnritsuVer.ToString("0.00"), _
                                                    g_sShityuKyoudJoken.ShisenAnzenritsu.ToString("0.0"))
                Me.lblShisenVerResult.ForeColor = Color.Red
            End If
        Else
            'CGS単位系の場合
            Me.lblShisenVerHasseiAnritsu.Text = g_sShityuKekkaCGS.shisenSGAnritsuVer.ToString("0.00")
            If g_sShityuKekkaCGS.shisenSGVerResult Then
                Me.lblShisenVerResult.Text = String.Format("∴ sf1(= {0} ) > sf(= {1} )     ～ OK", _
                                                    g_sShityuKekkaCGS.shisenSGAnritsuVer.ToString("0.00"), _
                                                    g_sShityuKyoudJoken.ShisenAnzenritsu.ToString("0.0"))
                Me.lblShisenVerResult.ForeColor = Color.Black
            Else
                Me.lblShisenVerResult.Text = String.Format("∴ sf1(= {0} ) ≦ sf(= {1} )     ～ Not OK", _
                                                    g_sShityuKekkaCGS.shisenSGAnritsuVer.ToString("0.00"), _
                                                    g_sShityuKyoudJoken.ShisenAnzenritsu.ToString("0.0"))
                Me.lblShisenVerResult.ForeColor = Color.Red
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the compressive-stress section. The permitted stress σca comes from ShityuType and is
    ''' the same limit for both the SG row and the BF row. The SI and CGS branches differ only in
    ''' the source object, the unit suffix and the number of decimals.
    ''' </summary>
    Private Sub ViewChangeShityuuResult()
        Me.lblShityuType.Text = g_sShityuKyoudJoken.ShityuType.NtTowerViewName
        If Me.IsSiView Then
            'SI単位系の場合
            Me.lblShityuuKyoyouAssyukuOuryoku.Text = g_sShityuKyoudJoken.ShityuType.ShityuPermitCompressOuryokuSI.ToString("0.0") + " [N/mm²]"
            ' Each stress value is shown once on its own label and again inside the verdict
            ' sentence, with the same format both times.
            Me.lblShityuuAssyukuOuryokuSG.Text = g_sShityuKekkaSI.shityuuSGAssyukuOuryoku.ToString("0.00") + " [N/mm²]"
            ' The verdict follows shityuuSGResult: True writes "<" in black, False writes "≧" in
            ' red.
            If g_sShityuKekkaSI.shityuuSGResult Then
                Me.lblShityuuKyoudoResultSG.Text = String.Format("∴ σc(= {0} ) < σca(= {1} )   ～ OK", _
                                        g_sShityuKekkaSI.shityuuSGAssyukuOuryoku.ToString("0.00"), _
                                        g_sShityuKyoudJoken.ShityuType.ShityuPermitCompressOuryokuSI.ToString("0.0"))
                Me.lblShityuuKyoudoResultSG.ForeColor = Color.Black
            Else
                Me.lblShityuuKyoudoResultSG.Text = String.Format("∴ σc(= {0} ) ≧ σca(= {1} )   ～ Not OK", _
                        g_sShityuKekkaSI.shityuuSGAssyukuOuryoku.ToString("0.00"), _
                        g_sShityuKyoudJoken.ShityuType.ShityuPermitCompressOuryokuSI.ToString("0.0"))
                Me.lblShityuuKyoudoResultSG.ForeColor = Color.Red
            End If
            ' The BF row repeats the SG pattern with the σcb symbol and the shityuuBFResult flag,
            ' against the same σca.
            Me.lblShityuuAssyukuOuryokuBF.Text = g_sShityuKekkaSI.shityuuBFAssyukuOuryoku.ToString("0.00") + " [N/mm²]"
            If g_sShityuKekkaSI.shityuuBFResult Then
                Me.lblShityuuKyoudoResultBF.Text = String.Format("∴ σcb(= {0} ) < σca(= {1} )   ～ OK", _
                                        g_sShityuKekkaSI.shityuuBFAssyukuOuryoku.ToString("0.00"), _
                                        g_sShityuKyoudJoken.ShityuType.ShityuPermitCompressOuryokuSI.ToString("0.0"))
                Me.lblShityuuKyoudoResultBF.ForeColor = Color.Black
            Else
                Me.lblShityuuKyoudoResultBF.Text = String.Format("∴ σcb(= {0} ) ≧ σca(= {1} )   ～ Not OK", _
                        g_sShityuKekkaSI.shityuuBFAssyukuOuryoku.ToString("0.00"), _
                        g_sShityuKyoudJoken.ShityuType.ShityuPermitCompressOuryokuSI.ToString("0.0"))
                Me.lblShityuuKyoudoResultBF.ForeColor = Color.Red
            End If

        Else
            'CGS単位系の場合
            Me.lblShityuuKyoyouAssyukuOuryoku.Text = g_sShityuKyoudJoken.ShityuType.ShityuPermitCompressOuryokuCGS.ToString("0") + " [kgf/cm²]"
            Me.lblShityuuAssyukuOuryokuSG.Text = g_sShityuKekkaCGS.shityuuSGAssyukuOuryoku.ToString("0.0") + " [kgf/cm²]"
            If g_sShityuKekkaCGS.shityuuSGResult Then
                Me.lblShityuuKyoudoResultSG.Text = String.Format("∴ σc(= {0} ) < σca(= {1} )   ～ OK", _
                                        g_sShityuKekkaCGS.shityuuSGAssyukuOuryoku.ToString("0.0"), _
                                        g_sShityuKyoudJoken.ShityuType.ShityuPermitCompressOuryokuCGS.ToString("0"))
                Me.lblShityuuKyoudoResultSG.ForeColor = Color.Black
            Else
                Me.lblShityuuKyoudoResultSG.Text = String.Format("∴ σc(= {0} ) ≧ σca(= {1} )   ～ Not OK", _
                        g_sShityuKekkaCGS.shityuuSGAssyukuOuryoku.ToString("0.0"), _
                        g_sShityuKyoudJoken.ShityuType.ShityuPermitCompressOuryokuCGS.ToString("0"))
                Me.lblShityuuKyoudoResultSG.ForeColor = Color.Red
            End If
            Me.lblShityuuAssyukuOuryokuBF.Text = g_sShityuKekkaCGS.shityuuBFAssyukuOuryoku.ToString("0.0") + " [kgf/cm²]"
            ' As in the SI branch, the colour and the comparison sign come only from the stored
            ' flag, here shityuuBFResult from g_sShityuKekkaCGS.
            If g_sShityuKekkaCGS.shityuuBFResult Then
                Me.lblShityuuKyoudoResultBF.Text = String.Format("∴ σcb(= {0} ) < σca(= {1} )   ～ OK", _
                                        g_sShityuKekkaCGS.shityuuBFAssyukuOuryoku.ToString("0.0"), _
                                        g_sShityuKyoudJoken.ShityuType.ShityuPermitCompressOuryokuCGS.ToString("0"))
                Me.lblShityuuKyoudoResultBF.ForeColor = Color.Black
            Else
                Me.lblShityuuKyoudoResultBF.Text = String.Format("∴ σcb(= {0} ) ≧ σca(= {1} )   ～ Not OK", _
                        g_sShityuKekkaCGS.shityuuBFAssyukuOuryoku.ToString("0.0"), _
                        g_sShityuKyoudJoken.ShityuType.ShityuPermitCompressOuryokuCGS.ToString("0"))
                Me.lblShityuuKyoudoResultBF.ForeColor = Color.Red
            End If

        End If

    End Sub

End Class
