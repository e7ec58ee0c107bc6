' Fills the labels of a result form that reports two strength checks: the Kasagi shear and
' compressive stresses against their allowable values, and the horizontal Shisen safety factors
' sf2 and sfb against the required factor sf. Every value comes from shared module data:
' g_sShityuKyoudJoken holds the input conditions, and g_sShityuKekkaSI or g_sshityukekkaCGS holds
' the computed results, chosen by IsSiView. The constructor builds the controls and then draws
' every label once. Toggling rdoSi redraws all of them in the unit system now selected. ViewChange
' is the single entry that refreshes both sections.
Option Explicit On

Imports DoubleEndlessMethodCarrierSakudou.modShityuData

Public Class FrmShityuuKyoudoResultMon
    Inherits FrmShityuuKyoudoResultA

#Region "初期化処理"
    ''' <summary>
    ''' Stays False until the constructor has returned from InitializeComponent. If designer code
    ''' sets rdoSi.Checked during setup, CheckedChanged fires early, and this flag lets the handler
    ''' ignore that call.
    ''' </summary>
    Private _IsInitializeComponentEnd As Boolean = False

    ''' <summary>コンポーネント初期化が完了しているかを判定する値を取得します。</summary>
    ''' <value>コンポーネント初期化が完了した場合True。それ以外の場合Falseを返します。</value>
    ''' <returns>コンポーネント初期化が完了した場合True。それ以外の場合Falseを返します。</returns>
    ''' <remarks>コンストラクタ内部、InitializeComponent()メソッドの呼び出し中に値がFalseに更新されていた場合
    ''' コンポーネントの初期化の完了を示すためTrueに更新します。
    ''' 他のイベントメソッドで初期化の完了を知りたい場合はIsInitializeComponentEndを参照してください。</remarks>
    Private ReadOnly Property IsInitializeComponentEnd() As Boolean
        Get
            Return _IsInitializeComponentEnd
        End Get
    End Property

    ''' <summary>
    ''' inputSI is only passed on to the base form. The order of steps matters: base constructor,
    ''' then InitializeComponent, then the flag, then ViewChange. ViewChange writes to labels that
    ''' InitializeComponent creates, so it must come after it.
    ''' </summary>
    Public Sub New(ByVal inputSI As Boolean)
        MyBase.New(inputSI)

        ' コンポーネント デザイナに必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _IsInitializeComponentEnd = True

        ' The first full fill, so the form opens showing results without waiting for a unit
        ' change.
        ViewChange()

    End Sub


#End Region

#Region "実装関数"
    ''' <summary>rdoSiのCheckedChangedイベントを処理します。</summary>
    ''' <param name="sender">このイベントを通知したオブジェクト。</param>
    ''' <param name="e">このイベントのパラメータが格納されたオブジェクト。多くの場合、値を使用しません。</param>
    Private Sub rdoSi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSi.CheckedChanged
        '単位が変更されたときに呼び出される
        If Not IsInitializeComponentEnd Then
            ' The labels may not exist yet during component setup, so nothing is redrawn then.
            Exit Sub
        End If
        ' Every label is rebuilt from the globals, so no earlier text or colour survives a unit
        ' switch.
        ViewChange()
    End Sub

    ''' <summary>全てのビューを更新して、指定した単位系にコントロールのテキストを変更します。</summary>
    ''' <remarks>更新するビュー:
    ''' (1) 支柱断面の十分を表示するコントロール
    ''' (2) 計算での解析結果を表示するコントロール
    ''' 計算結果コントロールは現在のIsSiのprpertyに従ってmodShityuDataから取得する値を変更します</remarks>
    Private Sub ViewChange()
        ViewChangeKasagiResult()
        ViewChangeShisenResult()
    End Sub


    ''' <summary>
    ''' Writes the member name, then the allowable and computed values and a verdict line for shear
    ''' (τ) and compressive (σ) stress. The verdict follows the stored Result flag and is not
    ''' recomputed here, so the text and colour reflect only that flag. ChrW(178) is a superscript
    ''' two in the unit, and ChrW(8807) is the "≧" sign shown on failure.
    ''' </summary>
    Private Sub ViewChangeKasagiResult()
        lblKasagi.Text = g_sShityuKyoudJoken.Kasagi.KasagiViewName

        ' SI shows allowable values with one decimal and computed values with two. For example,
        ' 45.678 is shown as "45.68" and an allowable of 60 as "60.0".
        If IsSiView Then
            '制限値の表示
            lblKasagiNeedSendanOuryoku.Text = g_sShityuKyoudJoken.Kasagi.ShearStressSI.ToString("0.0") & " [N/mm" & ChrW(178) & "]"
            lblKasagiHasseiSendanOuryoku.Text = g_sShityuKekkaSI.kasagiSendanOuryoku.ToString("0.00") & " [N/mm" & ChrW(178) & "]"

            ' Example: kasagiSendanOuryoku 45.678 with ShearStressSI 60 and a True flag gives "∴
            ' τk(= 45.68 ) < τka(= 60.0 )   ～ OK" in black.
            If g_sShityuKekkaSI.kasagiSendanOuryokuResult Then
                lblKasagiSendanOuryokuResult.Text = "∴ τk(= " & g_sShityuKekkaSI.kasagiSendanOuryoku.ToString("0.00") _
                & " )" & " < τka(= " & g_sShityuKyoudJoken.Kasagi.ShearStressSI.ToString("0.0") & " )   ～ OK"
                lblKasagiSendanOuryokuResult.ForeColor = Color.Black
            Else
                ' Both branches set ForeColor, so a label that turned red under one unit system
                ' returns to black when the other system passes.
                lblKasagiSendanOuryokuResult.Text = "∴ τk(= " & g_sShityuKekkaSI.kasagiSendanOuryoku.ToString("0.00") _
& " )" & " " & ChrW(8807) & " τka(= " & g_sShityuKyoudJoken.Kasagi.ShearStressSI.ToString("0.0") & " )   ～ Not OK"
                lblKasagiSendanOuryokuResult.ForeColor = Color.Red
            End If

            lblKasagiNeedAssyukuOuryoku.Text = g_sShityuKyoudJoken.Kasagi.CompressiveStressSI.ToString("0.0") & " [N/mm" & ChrW(178) & "]"
            lblKasagiHasseiAssyukuOuryoku.Text = g_sShityuKekkaSI.kasagiAssyukuOuryoku.ToString("0.00") & " [N/mm" & ChrW(178) & "]"

            If g_sShityuKekkaSI.kasagiAssyukuOuryokuResult Then
                lblKasagiAssyukuOuryokuResult.Text = "∴ σk(= " & g_sShityuKekkaSI.kasagiAssyukuOuryoku.ToString("0.00") _
                & " )" & " < σka(= " & g_sShityuKyoudJoken.Kasagi.CompressiveStressSI.ToString("0.0") & " )   ～ OK"
                lblKasagiAssyukuOuryokuResult.ForeColor = Color.Black
            Else
                lblKasagiAssyukuOuryokuResult.Text = "∴ σk(= " & g_sShityuKekkaSI.kasagiAssyukuOuryoku.ToString("0.00") _
& " )" & " " & ChrW(8807) & " σka(= " & g_sShityuKyoudJoken.Kasagi.CompressiveStressSI.ToString("0.0") & " )   ～ Not OK"
                lblKasagiAssyukuOuryokuResult.ForeColor = Color.Red
            End If
        Else
            'CGS単

            '制限値の表示
            lblKasagiNeedSendanOuryoku.Text = g_sShityuKyoudJoken.Kasagi.ShearStressCGS.ToString("0") & " [kgf/cm" & ChrW(178) & "]"
            lblKasagiHasseiSendanOuryoku.Text = g_sshityukekkaCGS.kasagiSendanOuryoku.ToString("0.0") & " [kgf/cm" & ChrW(178) & "]"

            If g_sshityukekkaCGS.kasagiSendanOuryokuResult Then
                lblKasagiSendanOuryokuResult.Text = "∴ τk(= " & g_sshityukekkaCGS.kasagiSendanOuryoku.ToString("0.0") _
                & " )" & " < τka(= " & g_sShityuKyoudJoken.Kasagi.ShearStressCGS.ToString("0") & " )   ～ OK"
                lblKasagiSendanOuryokuResult.ForeColor = Color.Black
            Else
                lblKasagiSendanOuryokuResult.Text = "∴ τk(= " & g_sshityukekkaCGS.kasagiSendanOuryoku.ToString("0.0") _
& " )" & " " & ChrW(8807) & " τka(= " & g_sShityuKyoudJoken.Kasagi.ShearStressCGS.ToString("0") & " )   ～ Not OK"
                lblKasagiSendanOuryokuResult.ForeColor = Color.Red
            End If

            lblKasagiNeedAssyukuOuryoku.Text = g_sShityuKyoudJoken.Kasagi.CompressiveStressCGS.ToString("0") & " [kgf/cm" & ChrW(178) & "]"
            lblKasagiHasseiAssyukuOuryoku.Text = g_sshityukekkaCGS.kasagiAssyukuOuryoku.ToString("0.0") & " [kgf/cm" & ChrW(178) & "]"

            If g_sshityukekkaCGS.kasagiAssyukuOuryokuResult Then
                lblKasagiAssyukuOuryokuResult.Text = "∴ σk(= " & g_sshityukekkaCGS.kasagiAssyukuOuryoku.ToString("0.0") _
                & " )" & " < σka(= " & g_sShityuKyoudJoken.Kasagi.CompressiveStressCGS.ToString("0") & " )   ～ OK"
                lblKasagiAssyukuOuryokuResult.ForeColor = Color.Black
            Else
                lblKasagiAssyukuOuryokuResult.Text = "∴ σk(= " & g_sshityukekkaCGS.kasagiAssyukuOuryoku.ToString("0.0") _
& " )" & " " & ChrW(8807) & " σka(= " & g_sShityuKyoudJoken.Kasagi.CompressiveStressCGS.ToString("0") & " )   ～ Not OK"
                lblKasagiAssyukuOuryokuResult.ForeColor = Color.Red
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the wire name, the wire count and the two horizontal safety factors, SG and BF, each
    ''' with a verdict against ShisenAnzenritsu. Here a larger factor passes, so OK uses "&gt;" and
    ''' failure uses ChrW(8806), the "≦" sign. This is the reverse of the stress checks.
    ''' </summary>
    Private Sub ViewChangeShisenResult()

        lblShisenHor.Text = g_sShityuKyoudJoken.ShisenHorizontal.WireViewName
        ' The wire count has no unit, so it is set once, outside the SI/CGS branch.
        lblShisenHorJyousuu.Text = g_sShityuKyoudJoken.ShisenHorMonShisenJyousuu.ToString & " [条]"

        If IsSiView Then
            '制限値の表示
            lblShisenHorHasseiAnritsuSG.Text = g_sShityuKekkaSI.shisenSGAnritsuHor.ToString("0.00")

            If g_sShityuKekkaSI.shisenSGHorResult Then
                ' Example: shisenSGAnritsuHor 3.456 with ShisenAnzenritsu 2.5 and a True flag
                ' gives "∴ sf2(= 3.46 ) > sf(= 2.5 )     ～ OK".
                lblShisenHorResultSG.Text = "∴ sf2(= " & g_sShityuKekkaSI.shisenSGAnritsuHor.ToString("0.00") _
                & " )" & " > sf(= " & g_sShityuKyoudJoken.ShisenAnzenritsu.ToString("0.0") _
                & " )     ～ OK"
                lblShisenHorResultSG.ForeColor = Color.Black
            Else
                lblShisenHorResultSG.Text = "∴ sf2(= " & g_sShityuKekkaSI.shisenSGAnritsuHor.ToString("0.00") _
                & " )" & " " & ChrW(8806) & " sf(= " & g_sShityuKyoudJoken.ShisenAnzenritsu.ToString("0.0") _
                & " )     ～ Not OK"
                lblShisenHorResultSG.ForeColor = Color.Red
            End If

            lblShisenHorHasseiAnritsuBF.Text = g_sShityuKekkaSI.shisenBFAnritsuHor.ToString("0.00")

            If g_sShityuKekkaSI.shisenBFHorResult Then
                lblShisenHorResultBF.Text = "∴ sfb(= " & g_sShityuKekkaSI.shisenBFAnritsuHor.ToString("0.00") _
                & " )" & " > sf(= " & g_sShityuKyoudJoken.ShisenAnzenritsu.ToString("0.0") _
                & " )     ～ OK"
                lblShisenHorResultBF.ForeColor = Color.Black
            Else
                lblShisenHorResultBF.Text = "∴ sfb(= " & g_sShityuKekkaSI.shisenBFAnritsuHor.ToString("0.00") _
                & " )" & " " & ChrW(8806) & " sf(= " & g_sShityuKyoudJoken.ShisenAnzenritsu.ToString("0.0") _
                & " )     ～ Not OK"
                lblShisenHorResultBF.ForeColor = Color.Red
            End If
        Else
            '制限値の表示
            lblShisenHorHasseiAnritsuSG.Text = g_sshityukekkaCGS.shisenSGAnritsuHor.ToString("0.00")

            If g_sshityukekkaCGS.shisenSGHorResult Then
                lblShisenHorResultSG.Text = "∴ sf2(= " & g_sshityukekkaCGS.shisenSGAnritsuHor.ToString("0.00") _
                & " )" & " > sf(= " & g_sShityuKyoudJoken.ShisenAnzenritsu.ToString("0.0") _
                & " )     ～ OK"
                lblShisenHorResultSG.ForeColor = Color.Black
            Else
                lblShisenHorResultSG.Text = "∴ sf2(= " & g_sshityukekkaCGS.shisenSGAnritsuHor.ToString("0.00") _
                & " )" & " " & ChrW(8806) & " sf(= " & g_sShityuKyoudJoken.ShisenAnzenritsu.ToString("0.0") _
                & " )     ～ Not OK"
                lblShisenHorResultSG.ForeColor = Color.Red
            End If

            lblShisenHorHasseiAnritsuBF.Text = g_sshityukekkaCGS.shisenBFAnritsuHor.ToString("0.00")

            If g_sshityukekkaCGS.shisenBFHorResult Then
                lblShisenHorResultBF.Text = "∴ sfb(= " & g_sshityukekkaCGS.shisenBFAnritsuHor.ToString("0.00") _
                & " )" & " > sf(= " & g_sShityuKyoudJoken.ShisenAnzenritsu.ToString("0.0") _
                & " )     ～ OK"
                lblShisenHorResultBF.ForeColor = Color.Black
            Else
                lblShisenHorResultBF.Text = "∴ sfb(= " & g_sshityukekkaCGS.shisenBFAnritsuHor.ToString("0.00") _
                & " )" & " " & ChrW(8806) & " sf(= " & g_sShityuKyoudJoken.ShisenAnzenritsu.ToString("0.0") _
                & " )     ～ Not OK"
                lblShisenHorResultBF.ForeColor = Color.Red
            End If
        End If
    End Sub

    Private Sub ViewChangeShityuuResult()

    End Sub
#End Region

End Class
