' Static conversion helpers: Japanese-era date strings, the bound DataRow behind a grid row,
' inch–centimetre scaling, and unit conversion selected by the TaniTrans_Type enum. Both TaniTrans
' overloads use one rate, kgfVal, to convert between unit systems. Cases whose names run from kgf
' units divide by it, and those running the other way multiply. A power-of-ten factor then handles
' the length or area part. The three-argument overload also rounds half away from zero to decPoint
' places. No state is kept between calls.
Namespace Sys
Public Class ConvertSn

    Private Sub New()
    End Sub

    ''' <summary>西暦を和暦の文字列に返します
    ''' </summary>
    ''' <returns>和暦</returns>
    Public Overloads Shared Function DateTimeJpn() As String

        ' A fresh ja-JP culture is built per call, with user overrides honoured by the True
        ' argument; swapping in JapaneseCalendar makes "gg" print the era name and "yy" the year
        ' within that era.
        Dim cultureInfo As New Globalization.CultureInfo("ja-JP", True)
        cultureInfo.DateTimeFormat.Calendar = New Globalization.JapaneseCalendar()
        Dim wareki As String = Date.Now.ToString("ggyy年M月d日", cultureInfo)

        Return wareki

    End Function

    ''' <summary>西暦を和暦の文字列に返します
    ''' </summary>
    ''' <param name="dateTime">西暦を和暦に変換する値</param>
    ''' <returns>和暦</returns>
    Public Overloads Shared Function DateTimeJpn(ByVal dateTime As DateTime) As String

        ' Same formatting as the parameterless overload, but for the given value; M and d are
        ' unpadded, so March prints as 3, not 03.
        Dim cultureInfo As New Globalization.CultureInfo("ja-JP", True)
        cultureInfo.DateTimeFormat.Calendar = New Globalization.JapaneseCalendar()
        Dim wareki As String = dateTime.ToString("ggyy年M月d日", cultureInfo)

        Return wareki

    End Function

    ''' <summary>DataGridView上のDataRowを、元の定義のDataRowに返します
    ''' </summary>
    ''' <param name="dgvRow">DataGridViewのDataRow(特定の行)</param>
    Public Overloads Shared Function ConversionFromDgrToDr(ByVal dgvRow As DataGridViewRow) As DataRow

        ' DataBoundItem must be a DataRowView, as it is for a grid bound to a DataTable or
        ' DataView; if it is Nothing, .Row throws, and if it is another type, the cast throws.
        Return CType(CType(dgvRow.DataBoundItem, DataRowView).Row, DataRow)

    End Function

    ''' <summary>
    ''' Linear scale by 2.54 in Single precision, e.g. 10 inches give 25.4 cm; CmToInch divides by
    ''' the same factor, so the two undo each other up to Single rounding.
    ''' </summary>
    Public Shared Function InchToCm(ByVal inch As Single) As Single
        Return inch * 2.54F
    End Function

    Public Shared Function CmToInch(ByVal cm As Single) As Single
        Return cm / 2.54F
    End Function

    ''' <summary>
    ''' Member order fixes the underlying values 0 to 34 noted in the trailing comments, so
    ''' inserting a member mid-list renumbers every later one for any caller that stores or casts
    ''' the number.
    ''' </summary>
    Public Enum TaniTrans_Type
        'From単位 to 単位
        kgf_To_N        '0
        kgf_To_kN
        tf_To_kN
        kgfcm_To_Nmm
        kgfcm_To_Nm        '4
        kgf_cm2_To_N_mm2
        kgf_cm3_To_N_mm3
        kgfcm_To_kNm
        kgf_cm2_To_kN_m2   '8
        kgf_cm3_To_kN_m3
        kgf_m_To_N_mm      '10
        kgf_m_To_N_m
        N_To_kgf
        kN_To_kgf
        kN_To_tf           '14
        Nmm_To_kgfcm
        Nm_To_kgfcm
        N_mm2_To_kgf_cm2
        N_mm3_To_kgf_cm3   '18
        kNm_To_kgfcm
        kN_m2_To_kgf_cm2
        kN_m3_To_kgf_cm3
        N_mm_To_kgf_m      '22
        N_m_To_kgf_m
        kgf_mm2_To_kgf_cm2  '24
        kgf_cm2_To_kgf_mm2  '25
        N_mm2_To_N_cm2  '26
        N_cm2_To_N_mm2  '27
        kN_m2_To_N_mm2  '28
        N_mm2_To_kN_m2  '29
        NewtonPerSquareMeters_Kgf52 '30 kN/m2 → kgf/m2 (風圧)
        Kgf52_NewtonPerSquareMeters '31 kgf/m2 → kN/m2 (風圧)
        kgf_to_Kw       '32 kgf → kN
        KgfSI_N         '33 kgf → kN (SI)
        Metoric         '34 kgf → kN (SI)
    End Enum

    ''' <summary>
    ''' Converts without rounding. retValue starts as Nothing, which for Decimal is 0, so an integer
    ''' cast to this enum outside its members returns 0. Example: kgf_To_kN with 1000 gives 1000 /
    ''' 0.101971621 × 0.001 ≈ 9.80665.
    ''' </summary>
    Public Overloads Shared Function TaniTrans(ByVal value As Decimal, ByVal type As TaniTrans_Type) As Decimal

        Dim retValue As Decimal = Nothing
        ' 1 / 0.101971621 ≈ 9.80665, so dividing by this rate scales a value up by about 9.8 and
        ' multiplying scales it down by the same factor.
        Dim kgfVal As Decimal = 0.101971621D

        Select Case type
            Case TaniTrans_Type.kgf_To_N
                retValue = value / kgfVal
            Case TaniTrans_Type.kgf_To_kN
                retValue = value / kgfVal * 0.001D
            Case TaniTrans_Type.tf_To_kN
                retValue = value / kgfVal
            Case TaniTrans_Type.kgfcm_To_Nmm
                ' value / kgfVal applies the rate and ×10 the length factor, so 1 gives about
                ' 98.0665.
                retValue = value / kgfVal * 10
            Case TaniTrans_Type.kgfcm_To_Nm
                retValue = value / kgfVal * 0.01D
            Case TaniTrans_Type.kgf_cm2_To_N_mm2
                retValue = value / kgfVal * 0.01D
            Case TaniTrans_Type.kgf_cm3_To_N_mm3
                retValue = value / kgfVal * 0.001D
            Case TaniTrans_Type.kgfcm_To_kNm
                retValue = value / kgfVal * 0.00001D
            Case TaniTrans_Type.kgf_cm2_To_kN_m2
                retValue = value / kgfVal * 10
            Case TaniTrans_Type.kgf_cm3_To_kN_m3
                retValue = value / kgfVal * 1000
            Case TaniTrans_Type.kgf_m_To_N_mm
                retValue = value / kgfVal / 1000
            Case TaniTrans_Type.kgf_m_To_N_m
                retValue = value / kgfVal

            Case TaniTrans_Type.N_To_kgf
                ' Reverse direction multiplies by the rate, so 100 gives 10.1971621.
                retValue = value * kgfVal
            Case TaniTrans_Type.kN_To_kgf
                retValue = value * kgfVal * 1000
            Case TaniTrans_Type.kN_To_tf
                retValue = value * kgfVal

            Case TaniTrans_Type.Nmm_To_kgfcm
                retValue = value * kgfVal / 10
            Case TaniTrans_Type.Nm_To_kgfcm
                ' Dividing by 0.01D equals multiplying by 100, so 1 gives 10.1971621.
                retValue = value * kgfVal / 0.01D
            Case TaniTrans_Type.N_mm2_To_kgf_cm2
                retValue = value * kgfVal / 0.01D
            Case TaniTrans_Type.N_mm3_To_kgf_cm3
                retValue = value * kgfVal / 0.001D
            Case TaniTrans_Type.kNm_To_kgfcm
                retValue = value * kgfVal / 0.00001D
            Case TaniTrans_Type.kN_m2_To_kgf_cm2
                retValue = value * kgfVal / 10
            Case TaniTrans_Type.kN_m3_To_kgf_cm3
                retValue = value * kgfVal / 1000
            Case TaniTrans_Type.N_mm_To_kgf_m
                retValue = value * kgfVal * 1000
            Case TaniTrans_Type.N_m_To_kgf_m
                retValue = value * kgfVal
            ' The remaining cases are pure scale changes that never touch kgfVal, e.g. 2.5 kgf/mm2
            ' gives 250 kgf/cm2.
            Case TaniTrans_Type.kgf_mm2_To_kgf_cm2
                retValue = value * 100
            Case TaniTrans_Type.kgf_cm2_To_kgf_mm2
                retValue = value / 100
            Case TaniTrans_Type.N_mm2_To_N_cm2
                retValue = value * 100
            Case TaniTrans_Type.N_cm2_To_N_mm2
                retValue = value / 100
            Case TaniTrans_Type.kN_m2_To_N_mm2
                retValue = value / 1000
            Case TaniTrans_Type.N_mm2_To_kN_m2
                retValue = value * 1000
            Case TaniTrans_Type.NewtonPerSquareMeters_Kgf52
                retValue = value * kgfVal * 1000
            ' These four members share one formula, the same one as kgf_To_kN.
            Case TaniTrans_Type.Kgf52_NewtonPerSquareMeters, TaniTrans_Type.kgf_to_Kw, TaniTrans_Type.KgfSI_N, TaniTrans_Type.Metoric
                retValue = value / kgfVal * 0.001D
        End Select

        Return retValue

    End Function

    ''' <summary>なんらかの単位の値を指定の単位(Enumから指定)に変換
    ''' </summary>
    ''' <param name="value">変換する値
    ''' </param>
    ''' <param name="type">変換の種類
    ''' </param>
    ''' <param name="decPoint">戻り値の小数位のけた数
    ''' </param>
    Public Overloads Shared Function TaniTrans(ByVal value As Decimal, ByVal type As TaniTrans_Type, ByVal decPoint As Integer) As Decimal

        Dim retValue As Decimal = Nothing
        Dim kgfVal As Decimal = 0.101971621D

        'レートを乗じる
        Select Case type
            Case TaniTrans_Type.kgf_To_N
                retValue = value / kgfVal
            Case TaniTrans_Type.kgf_To_kN
                retValue = value / kgfVal * 0.001D
            Case TaniTrans_Type.tf_To_kN
                retValue = value / kgfVal
            Case TaniTrans_Type.kgfcm_To_Nmm
                retValue = value / kgfVal * 10
            Case TaniTrans_Type.kgfcm_To_Nm
                retValue = value / kgfVal * 0.01D
            Case TaniTrans_Type.kgf_cm2_To_N_mm2
                retValue = value / kgfVal * 0.01D
            Case TaniTrans_Type.kgf_cm3_To_N_mm3
                retValue = value / kgfVal * 0.001D
            Case TaniTrans_Type.kgfcm_To_kNm
                retValue = value / kgfVal * 0.00001D
            Case TaniTrans_Type.kgf_cm2_To_kN_m2
                retValue = value / kgfVal * 10
            Case TaniTrans_Type.kgf_cm3_To_kN_m3
                retValue = value / kgfVal * 1000
            Case TaniTrans_Type.kgf_m_To_N_mm
                retValue = value / kgfVal / 1000
            Case TaniTrans_Type.kgf_m_To_N_m
                retValue = value / kgfVal

            Case TaniTrans_Type.N_To_kgf
                retValue = value * kgfVal
            Case TaniTrans_Type.kN_To_kgf
                retValue = value * kgfVal * 1000
            Case TaniTrans_Type.kN_To_tf
                retValue = value * kgfVal

            Case TaniTrans_Type.Nmm_To_kgfcm
                retValue = value * kgfVal / 10
            Case TaniTrans_Type.Nm_To_kgfcm
                retValue = value * kgfVal / 0.01D
            Case TaniTrans_Type.N_mm2_To_kgf_cm2
                retValue = value * kgfVal / 0.01D
            Case TaniTrans_Type.N_mm3_To_kgf_cm3
                retValue = value * kgfVal / 0.001D
            Case TaniTrans_Type.kNm_To_kgfcm
                retValue = value * kgfVal / 0.00001D
            Case TaniTrans_Type.kN_m2_To_kgf_cm2
                retValue = value * kgfVal / 10
            Case TaniTrans_Type.kN_m3_To_kgf_cm3
                retValue = value * kgfVal / 1000
            Case TaniTrans_Type.N_mm_To_kgf_m
                retValue = value * kgfVal * 1000
            Case TaniTrans_Type.N_m_To_kgf_m
                retValue = value * kgfVal
            Case TaniTrans_Type.kgf_mm2_To_kgf_cm2
                retValue = value * 100
            Case TaniTrans_Type.kgf_cm2_To_kgf_mm2
                retValue = value / 100
            Case TaniTrans_Type.N_mm2_To_N_cm2
                retValue = value * 100
            Case TaniTrans_Type.N_cm2_To_N_mm2
                retValue = value / 100
            Case TaniTrans_Type.kN_m2_To_N_mm2
                retValue = value / 1000
            Case TaniTrans_Type.N_mm2_To_kN_m2
                retValue = value * 1000
        End Select


        '四捨五入して小数点位を指定し、Return
        Dim num As Decimal = Convert.ToDecimal(Math.Pow(10, decPoint))

        ' num is 10^decPoint, computed as a Double by Math.Pow and converted to Decimal. Rounding
        ' is half away from zero: 2.345 at 2 places gives floor(234.5 + 0.5) / 100 = 2.35, and
        ' -2.345 gives ceiling(-234.5 - 0.5) / 100 = -2.35. A negative decPoint rounds to tens:
        ' 1234 at -1 gives 1230.
        If retValue > 0 Then
            Return Math.Floor(retValue * num + 0.5D) / num
        Else
            Return Math.Ceiling(retValue * num - 0.5D) / num
        End If

    End Function

End Class
End Namespace
