' Window placement and sizing helpers for WinForms forms. CenterPosition centres a form in the
' primary screen's working area, and CenterOfTheParentForm centres it over its Owner.
' ChangeFormSize caps a form's size to a screen's working area minus margins. Each call reads
' screen or owner geometry at the moment it runs and writes Location, or Width and Height,
' directly on the form.
Namespace Sys
Public Class FormControl

    Private Sub New()
    End Sub

    ''' <summary>フォームの起動中心位置を強制する
    ''' </summary>
    ''' <param name="frm">対象のForm</param>
    Public Overloads Shared Sub CenterPosition(ByVal frm As Form)
        '20090522実験による

        Dim ScreenWidth As Integer = Screen.PrimaryScreen.WorkingArea.Width
        ' WorkingArea excludes the taskbar, so X or Y is non-zero when the taskbar sits at the
        ' left or top edge.
        Dim ScreenHeight As Integer = Screen.PrimaryScreen.WorkingArea.Height
        Dim WorkingX As Integer = Screen.PrimaryScreen.WorkingArea.X
        Dim WorkingY As Integer = Screen.PrimaryScreen.WorkingArea.Y

        Dim X As Integer
        Dim Y As Integer


        ' On each axis every inner branch gives the same outcome, since adding a zero offset
        ' changes nothing. If the form fits, the position is the origin plus half the slack,
        ' passed through MathSn.MyRoundDown with 0 digits; if not, it is the origin itself,
        ' keeping the top-left corner visible. Example: an area of 1920×1040 at (0,40) with an
        ' 800×600 form gives X = 1120 / 2 = 560 and Y = 440 / 2 + 40 = 260.
        If ScreenWidth >= frm.Width AndAlso ScreenHeight >= frm.Height Then
            If WorkingX = 0 AndAlso WorkingY <> 0 Then
                ' CDec before dividing keeps the half exact, e.g. 101 / 2 = 50.5, so MyRoundDown
                ' decides the rounding rather than integer division.
                X = Convert.ToInt32(MathSn.MyRoundDown(CDec(ScreenWidth - frm.Width) / 2, 0, False, ""))
                Y = Convert.ToInt32(MathSn.MyRoundDown(CDec(ScreenHeight - frm.Height) / 2, 0, False, "")) + WorkingY
            ElseIf WorkingX <> 0 AndAlso WorkingY = 0 Then
                X = Convert.ToInt32(MathSn.MyRoundDown(CDec(ScreenWidth - frm.Width) / 2, 0, False, "")) + WorkingX
                Y = Convert.ToInt32(MathSn.MyRoundDown(CDec(ScreenHeight - frm.Height) / 2, 0, False, ""))
            ElseIf WorkingX <> 0 AndAlso WorkingY <> 0 Then
                X = Convert.ToInt32(MathSn.MyRoundDown(CDec(ScreenWidth - frm.Width) / 2, 0, False, "")) + WorkingX
                Y = Convert.ToInt32(MathSn.MyRoundDown(CDec(ScreenHeight - frm.Height) / 2, 0, False, "")) + WorkingY
            Else
                X = Convert.ToInt32(MathSn.MyRoundDown(CDec(ScreenWidth - frm.Width) / 2, 0, False, ""))
                Y = Convert.ToInt32(MathSn.MyRoundDown(CDec(ScreenHeight - frm.Height) / 2, 0, False, ""))
            End If
        ElseIf ScreenWidth >= frm.Width AndAlso ScreenHeight < frm.Height Then
            If WorkingX = 0 AndAlso WorkingY <> 0 Then
                X = Convert.ToInt32(MathSn.MyRoundDown(CDec(ScreenWidth - frm.Width) / 2, 0, False, ""))
                Y = WorkingY
            ElseIf WorkingX <> 0 AndAlso WorkingY = 0 Then
                X = Convert.ToInt32(MathSn.MyRoundDown(CDec(ScreenWidth - frm.Width) / 2, 0, False, "")) + WorkingX
                Y = WorkingY
            ElseIf WorkingX <> 0 AndAlso WorkingY <> 0 Then
                X = Convert.ToInt32(MathSn.MyRoundDown(CDec(ScreenWidth - frm.Width) / 2, 0, False, "")) + WorkingX
                Y = WorkingY
            Else
                X = Convert.ToInt32(MathSn.MyRoundDown(CDec(ScreenWidth - frm.Width) / 2, 0, False, ""))
                Y = 0
            End If
        ElseIf ScreenWidth < frm.Width AndAlso ScreenHeight >= frm.Height Then
            If WorkingX = 0 AndAlso WorkingY <> 0 Then
                X = 0
                Y = Convert.ToInt32(MathSn.MyRoundDown(CDec(ScreenHeight - frm.Height) / 2, 0, False, "")) + WorkingY
            ElseIf WorkingX <> 0 AndAlso WorkingY = 0 Then
                X = WorkingX
                Y = Convert.ToInt32(MathSn.MyRoundDown(CDec(ScreenHeight - frm.Height) / 2, 0, False, ""))
            ElseIf WorkingX <> 0 AndAlso WorkingY <> 0 Then
                X = WorkingX
                Y = Convert.ToInt32(MathSn.MyRoundDown(CDec(ScreenHeight - frm.Height) / 2, 0, False, "")) + WorkingY
            Else
                X = 0
                Y = Convert.ToInt32(MathSn.MyRoundDown(CDec(ScreenHeight - frm.Height) / 2, 0, False, ""))
            End If
        Else
            If WorkingX = 0 AndAlso WorkingY <> 0 Then
                X = 0
                Y = WorkingY
            ElseIf WorkingX <> 0 AndAlso WorkingY = 0 Then
                X = WorkingX
                Y = 0
            ElseIf WorkingX <> 0 AndAlso WorkingY <> 0 Then
                X = WorkingX
                Y = WorkingY
            Else
                X = 0
                Y = 0
            End If
        End If

        frm.Location = New Point(X, Y)

    End Sub

    ''' <summary>フォームを親フォーム(Owner)の中央に置く
    ''' </summary>
    ''' <param name="frm">対象のForm</param>
    Public Shared Sub CenterOfTheParentForm(ByVal frm As Form)
        ' Owner must be set before the call; with no Owner, parent is Nothing and the next line
        ' throws NullReferenceException.
        Dim parent As Form = frm.Owner
        ' With a Manual start position, the form is shown at the Location computed on the next
        ' line.
        frm.StartPosition = FormStartPosition.Manual
        ' Integer division \ truncates, and the result is not clamped to any screen. An owner at
        ' (100,50) sized 1000×800 with a 400×300 form gives (400,300). A form larger than its
        ' owner lands up and to the left of it.
        frm.Location = New Point(parent.Left + (parent.Width - frm.Width) \ 2, parent.Top + (parent.Height - frm.Height) \ 2)
    End Sub

    ''' <summary>フォームサイズ可変（デスクトップ作業領域）
    ''' </summary>
    ''' <param name="frm">対象のForm</param>
    ''' <param name="maxHeight">フォームの最大高さ</param>
    ''' <param name="maxWidth">フォームの最大幅</param>
    Public Overloads Shared Sub ChangeFormSize(ByRef frm As Form, ByVal primary As Boolean, _
                                               ByVal maxHeight As Integer, ByVal maxWidth As Integer, _
                                               Optional ByVal MarginTopBottom As Integer = 0, _
                                               Optional ByVal MarginLeftRight As Integer = 0)

        Dim height As Integer  '//フォームの高さ
        Dim width As Integer   '//フォームの幅
        Dim screenWidth As Integer   'スクリーンの幅
        Dim screenHeight As Integer  'スクリーンの高さ

        ' True uses the primary monitor; otherwise Screen.FromControl picks the monitor that holds
        ' the largest part of the form.
        If primary = True Then

            screenWidth = Screen.PrimaryScreen.WorkingArea.Width
            screenHeight = Screen.PrimaryScreen.WorkingArea.Height

        Else

            screenWidth = Screen.FromControl(frm).WorkingArea.Width
            screenHeight = Screen.FromControl(frm).WorkingArea.Height

        End If

        ' Each dimension becomes the smaller of its maximum and the working area minus the margin,
        ' subtracted once as given: maxHeight 900 with margin 40 stays 900 on a 1040-high area but
        ' becomes 728 on a 768-high one.
        If maxHeight <= screenHeight - MarginTopBottom Then
            height = maxHeight
        Else
            height = screenHeight - MarginTopBottom
        End If

        If maxWidth <= screenWidth - MarginLeftRight Then
            width = maxWidth
        Else
            width = screenWidth - MarginLeftRight
        End If

        ' Only the size changes and Location is left as it was, so a form enlarged here can reach
        ' past the screen edge until it is repositioned.
        frm.Width = width
        frm.Height = height

    End Sub

End Class
End Namespace
