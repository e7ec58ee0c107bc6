Imports System
Imports System.Data
Imports System.Windows.Forms
Namespace Sys
    ''' <summary>
    ''' Groups Shared numeric helpers. They cover maximum and minimum searches over Decimal arrays,
    ''' ArrayLists and DataTable columns, rows and tables, index lookups for those extremes, and
    ''' decimal-place rounding with an optional message box. There are also small sign,
    ''' absolute-value and numeric-string utilities.
    ''' </summary>
    Public Class MathSn

        ''' <summary>
        ''' The constructor is private; the class is used only through its Shared members.
        ''' </summary>
        Private Sub New()
        End Sub

#Region " MaxValue "
        ''' <summary>
        ''' 配列から任意の範囲における値の最大値を返す。
        ''' </summary>
        ''' <param name="value">配列</param>
        ''' <param name="scopeEnd">
        ''' 範囲の<b>終端</b>を指す値。この値以下を検索する。
        ''' </param>
        ''' <param name="scopeStart">
        ''' 範囲の<b>始端</b>を指す値。
        ''' この値以上を検索する。<para></para>
        ''' 省略可能。省略した場合は <c>0</c> 以上を検索する。
        ''' </param>
        ''' <param name="bln">
        ''' <c>true</c>:左開(LeftOpen)<para></para> 
        ''' <paramref name="scopeEnd">は 範囲に含まれない<para></para>
        ''' <c>false</c>:右開(RightOpen)<para></para>
        ''' <paramref name="scopeEnd">は 範囲に含まれる<para></para>
        ''' 省略可能。省略した場合は <c>true</c> として動作し左開となる。
        ''' </param>
        ''' <returns>
        ''' 入力配列と同じ型の値を返します。
        ''' </returns>
        Public Shared Function ScopeMaxValue(ByVal value() As Decimal, ByVal scopeEnd As Decimal _
                                                                     , Optional ByVal scopeStart As Decimal = 0 _
                                                                     , Optional ByVal bln As Boolean = True) As Decimal
            ' U is the length of the first dimension, which for this one-dimensional Decimal array
            ' is the element count, so the loops visit every element.
            Dim U As Integer = value.GetLength(0)
            Dim i As Integer
            Dim j As Integer = value.Rank
            Dim Max As Decimal
            Dim q As Integer = value.Length
            ' flg stays True until the first matching element seeds Max, so that element is taken
            ' as is rather than compared against Max's default 0. If flg is still True after the
            ' loop, nothing matched and 0 is returned.
            Dim flg As Boolean = True
            ' With bln True the window is scopeStart <= v < scopeEnd, and the largest value inside
            ' it is kept. For example, {1, 5, 8, 10} with scopeEnd 10 and scopeStart 0 gives 8,
            ' because 10 is outside the window.
            If bln Then
                For i = 0 To (U - 1)

                    ' scopeStart defaults to 0, so negative elements are excluded from the window
                    ' unless a negative scopeStart is passed.
                    If scopeStart <= value(i) AndAlso _
                       scopeEnd > value(i) Then
                        If flg Then
                            Max = value(i)
                            flg = False
                        Else
                            If Max < value(i) Then
                                Max = value(i)
                                flg = False
                            End If
                        End If
                    End If
                Next
            ElseIf Not bln Then
                ' With bln False, scopeStart is not consulted and the smallest value that is at
                ' least scopeEnd is kept. For example, {1, 5, 8, 10} with scopeEnd 6 gives 8; with
                ' scopeEnd 11 nothing matches and 0 is returned.
                For i = 0 To (U - 1)

                    If scopeEnd <= value(i) Then
                        If flg Then
                            Max = value(i)
                            flg = False
                        Else
                            If Max > value(i) Then
                                Max = value(i)
                                flg = False
                            End If
                        End If
                    End If
                Next
            End If

            ' An empty array or an empty window gives 0, so a result of 0 may mean either a stored
            ' 0 or no match at all.
            If flg Then
                Return 0
            Else
                Return Max
            End If

        End Function

        ''' <summary>
        ''' 配列から任意の範囲における値の最大値を返す。
        ''' </summary>
        ''' <param name="value">配列</param>
        ''' <param name="scopeEnd">
        ''' 範囲の<b>終端</b>を指す値。この値以下を検索する。
        ''' </param>
        ''' <param name="scopeStart">
        ''' 範囲の<b>始端</b>を指す値。
        ''' この値以上を検索する。省略可能。省略した場合は 0 以上を検索する。
        ''' </param>
        ''' <param name="bln">
        ''' <c>true</c>:左開(LeftOpen)<para></para> 
        ''' <paramref name="scopeEnd">は 範囲に含まれない<para></para>
        ''' <c>false</c>:右開(RightOpen)<para></para>
        ''' <paramref name="scopeEnd">は 範囲に含まれる<para></para>
        ''' 省略可能。省略した場合は true として動作し左開となる。
        ''' </param>
        Public Shared Function ScopeMaxValue(ByVal value As ArrayList, ByVal scopeEnd As Decimal _
                                                                     , Optional ByVal scopeStart As Decimal = 0 _
                                                                     , Optional ByVal bln As Boolean = True) As Decimal
            ' Each element is turned into text with ToString and read back with Decimal.Parse. An
            ' element whose text does not parse throws FormatException, and a Nothing element
            ' throws as well; such elements are not skipped as they are in the DataColumn
            ' overloads.
            Dim p As Integer = value.Count
            With value

                ' With bln True this returns the largest element in scopeStart <= v < scopeEnd.
                ' found plays the role flg has in the array overload, and when nothing matches Max
                ' keeps its default 0.
                If bln Then
                    Dim Max As Decimal
                    Dim found As Boolean = False
                    ' The ArrayList may hold any element types, such as Integer, Double or numeric
                    ' String, as long as each element's text parses as Decimal.
                    For k As Integer = 0 To p - 1
                        If scopeStart <= Decimal.Parse(value(k).ToString) AndAlso _
                           scopeEnd > Decimal.Parse(value(k).ToString) Then
                            If Not found Then
                                Max = Decimal.Parse(value(k).ToString)
                                found = True
                            Else
                                If Max < Decimal.Parse(value(k).ToString) Then
                                    Max = Decimal.Parse(value(k).ToString)
                                End If
                            End If
                        End If
                    Next
                    Return Max
                ElseIf Not bln Then
                    ' With bln False, scopeStart is ignored and the result is the smallest element
                    ' that is at least scopeEnd, or 0 when there is none. For example, {3, 7, 12}
                    ' with scopeEnd 5 gives 7.
                    Dim Min As Decimal
                    Dim found As Boolean = False
                    For k As Integer = 0 To p - 1
                        If scopeEnd <= Decimal.Parse(value(k).ToString) Then
                            If Not found Then
                                Min = Decimal.Parse(value(k).ToString)
                                found = True
                            Else
                                If Min > Decimal.Parse(value(k).ToString) Then
                                    Min = Decimal.Parse(value(k).ToString)
                                End If
                            End If
                        End If
                    Next
                    Return Min
                End If
            End With
        End Function

        ''' <summary>
        ''' 配列から<paramref name="decValue">から最大値を返す。
        ''' </summary>
        ''' <param name="decValue">Decimal型の配列</param>
        ''' <param name="bln">
        ''' true:<paramref>decValue</paramref>から最大値を返す<para></para>
        ''' false:<paramref>decValue</paramref>から最小値を返す<para></para>
        ''' </param>
        Public Shared Function ScopeMaxValue(ByVal decValue() As Decimal, _
                                                Optional ByVal bln As Boolean = True) As Decimal
            ' This searches the whole array with no window. Index 0 seeds the result; after that,
            ' bln True keeps larger values and bln False keeps smaller ones. For example, {4, -2,
            ' 9} gives 9 or -2.
            Dim U As Integer = decValue.GetLength(0)
            Dim Max As Decimal
            Dim i As Integer

            For i = 0 To (U - 1)
                If bln Then
                    If i = 0 Then
                        Max = decValue(i)
                    ElseIf Max < decValue(i) Then
                        Max = decValue(i)

                    End If
                ElseIf Not bln Then
                    If i = 0 Then
                        Max = decValue(i)
                    ElseIf Max > decValue(i) Then
                        Max = decValue(i)
                    End If
                End If
            Next
            ' For an empty array the loop never runs and the default 0 is returned.
            Return Max
        End Function
        ''' <summary>
        ''' DataColulmn から値を取得し、 Decimal とキャストし以下<paramref name="bln">によって最大値・最小値を返す
        ''' </summary>
        ''' <param name="column">値を取得するDataColumnオブジェクト</param>
        ''' <param name="bln">
        ''' True:最大値を返す<para></para>
        ''' False:最小値を返す<para></para>
        ''' </param>
        ''' <remarks>
        ''' 取得対象の値は column.ColumnName で参照される列の Row.Count に依存する。
        ''' </remarks>
        Public Shared Function ScopeMaxValue(ByVal column As DataColumn _
                                           , Optional ByVal bln As Boolean = True) As Decimal
            ' count is the last row index. With no rows it is -1, columnValue gets zero length and
            ' the loop is skipped, so the method returns 0.
            Dim count As Integer = column.Table.Rows.Count - 1
            Dim b As Boolean
            ' columnValue has one slot per row and receives the parsed value of that row's cell,
            ' indexed by row number.
            Dim columnValue(count) As Decimal
            Dim result As Decimal
            b = True
            For i As Integer = 0 To count
                ' The cell is read through its row by ColumnName and converted with ToString.
                ' DBNull gives an empty string and non-numeric text fails TryParse, so such rows
                ' are skipped rather than treated as 0.
                If Decimal.TryParse(column.Table.Rows(i).Item(column.ColumnName).ToString, columnValue(i)) Then
                    If bln Then
                        ' b is True until the first parsed cell, and that cell seeds result, so a
                        ' column of only negative values is not compared against the default 0.
                        If b Then
                            result = columnValue(i)
                        ElseIf result < columnValue(i) Then
                            result = columnValue(i)
                        End If
                    ElseIf Not bln Then
                        If b Then
                            result = columnValue(i)
                        ElseIf result > columnValue(i) Then
                            result = columnValue(i)
                        End If
                    End If
                    ' b is cleared only after a successful parse, so if it is still True at the
                    ' end, no row held a numeric value.
                    b = False
                End If
            Next

            '--------------------------------------------------
            ' データが格納されていない時は 0 を返す
            '--------------------------------------------------
            If b Then
                Return 0
            Else
                Return result
            End If

        End Function
        ''' <summary>
        ''' 任意の範囲のDataColulmn から値を取得し、 Decimal とキャストし以下<paramref name="bln">に
        ''' よって最大値・最小値を返す
        ''' </summary>
        ''' <param name="column">値を取得するDataColumnオブジェクト</param>
        ''' <param name="startIndex">
        ''' 開始インデックス。<para></para>
        ''' 開始インデックスの指定は最終インデックスよりも小さい値とする。
        ''' </param>
        ''' <param name="endIndex">
        ''' 終端インデックス。<para></para>
        ''' 終端インデックスの指定はDataColumnに格納されたデータの個数と、開始インデックスよりも大きい値とする。
        ''' </param>
        ''' <remarks>
        ''' 取得対象の値は column.ColumnName で参照される列の Row.Count に依存する。
        ''' </remarks>
        Public Shared Function ScopeMaxValue(ByVal column As DataColumn _
                                           , ByVal startIndex As Integer _
                                           , ByVal endIndex As Integer _
                                           , Optional ByVal bln As Boolean = True) As Decimal
            ' This runs the same search as the whole-column overload, limited to rows startIndex
            ' through endIndex inclusive. columnValue is still sized to the whole table so it can
            ' be indexed by absolute row number.
            Dim count As Integer = column.Table.Rows.Count - 1
            Dim b As Boolean
            Dim columnValue(count) As Decimal
            Dim result As Decimal
            b = True

            ' A reversed range or an index past the last row raises ArgumentException. For
            ' example, with 5 rows (count 4), startIndex 2 and endIndex 5 throws, while 2 and 4
            ' scans rows 2, 3 and 4.
            If startIndex > endIndex OrElse count < startIndex OrElse count < endIndex Then
                Throw New System.ArgumentException("開始インデックスに最終インデックスより小さな値が指定されています。" _
                                                   & Environment.NewLine _
                                                   & "開始インデックスは最終インデックス以下の値を指定する必要があります。")
            End If

            ' Both ends are inclusive, so startIndex equal to endIndex examines exactly one row.
            For i As Integer = startIndex To endIndex
                If Decimal.TryParse(column.Table.Rows(i).Item(column.ColumnName).ToString, columnValue(i)) Then
                    If bln Then
                        If b Then
                            result = columnValue(i)
                        ElseIf result < columnValue(i) Then
                            result = columnValue(i)
                        End If
                    ElseIf Not bln Then
                        If b Then
                            result = columnValue(i)
                        ElseIf result > columnValue(i) Then
                            result = columnValue(i)
                        End If
                    End If
                    b = False
                End If
            Next

            '--------------------------------------------------
            ' データが格納されていない時は 0 を返す
            '--------------------------------------------------
            If b Then
                ' 0 is also returned when every row in the range is empty or non-numeric.
                Return 0
            Else
                Return result
            End If

        End Function
#End Region

#Region " MaxValueIndex "

        ''' <summary>
        ''' Returns the position of the largest element (bln True) or the smallest (bln False). The
        ''' comparisons are strict, so ties keep the earliest index: {3, 7, 7, 2} gives 1 for the
        ''' maximum and 3 for the minimum.
        ''' </summary>
        Public Shared Function ScopeMaxValueIndex(ByVal decValue() As Decimal, _
                                                  Optional ByVal bln As Boolean = True) As Integer
            Dim U As Integer = decValue.GetLength(0)
            ' The -1 survives only when the array is empty, so callers must check for it before
            ' using the result as an index.
            Dim num As Integer = -1 '配列の指定されていない番号
            Dim Max As Decimal
            Dim i As Integer

            For i = 0 To (U - 1)
                If bln Then
                    If i = 0 Then
                        Max = decValue(i)
                        num = i
                    ElseIf Max < decValue(i) Then
                        Max = decValue(i)
                        num = i
                    End If
                ElseIf Not bln Then
                    If i = 0 Then
                        Max = decValue(i)
                        num = i
                    ElseIf Max > decValue(i) Then
                        Max = decValue(i)
                        num = i
                    End If
                End If
            Next
            Return num
        End Function

        ''' <summary>
        ''' Returns the row index of the extreme numeric cell in the column. Rows whose cell does
        ''' not parse are skipped and ties keep the first row. -1 is returned when no cell parses,
        ''' which includes an empty table.
        ''' </summary>
        Public Shared Function ScopeMaxValueIndex(ByVal column As DataColumn, Optional ByVal bln As Boolean = True) As Integer
            Dim count As Integer = column.Table.Rows.Count - 1
            Dim b As Boolean
            Dim num As Integer = -1 '配列の指定されていない番号
            Dim columnValue(count) As Decimal
            Dim result As Decimal
            b = True
            For i As Integer = 0 To count
                If Decimal.TryParse(column.Table.Rows(i).Item(column.ColumnName).ToString, columnValue(i)) Then
                    If bln Then
                        If b Then
                            result = columnValue(i)
                            num = i
                        ElseIf result < columnValue(i) Then
                            result = columnValue(i)
                            num = i
                        End If
                    ElseIf Not bln Then
                        If b Then
                            result = columnValue(i)
                            num = i
                        ElseIf result > columnValue(i) Then
                            result = columnValue(i)
                            num = i
                        End If
                    End If
                    b = False
                End If
            Next
            Return num
        End Function
        ''' <summary>
        ''' 任意の範囲のDataColulmn から値を取得し、 Decimal とキャストし以下<paramref name="bln">に
        ''' よって最大値・最小値の格納された添え字を返す
        ''' </summary>
        ''' <param name="column">値を取得するDataColumnオブジェクト</param>
        ''' <param name="startIndex">
        ''' 開始インデックス。<para></para>
        ''' 開始インデックスの指定は最終インデックスよりも小さい値とする。
        ''' </param>
        ''' <param name="endIndex">
        ''' 終端インデックス。<para></para>
        ''' 終端インデックスの指定はDataColumnに格納されたデータの個数と、開始インデックスよりも大きい値とする。
        ''' </param>
        ''' <remarks>
        ''' 取得対象の値は column.ColumnName で参照される列の Row.Count に依存する。
        ''' </remarks>
        Public Shared Function ScopeMaxValueIndex(ByVal column As DataColumn _
                                                , ByVal startIndex As Integer _
                                                , ByVal endIndex As Integer _
                                                , Optional ByVal bln As Boolean = True) As Integer
            ' This is the row-limited index search. Unlike the matching ScopeMaxValue overload, it
            ' returns -1 for an invalid range instead of throwing.
            Dim count As Integer = column.Table.Rows.Count - 1
            Dim b As Boolean
            Dim num As Integer = -1 '配列の指定されていない番号
            Dim columnValue(count) As Decimal
            Dim result As Decimal
            b = True
            ' The range test is the same as in ScopeMaxValue. A reversed range, or one past the
            ' last row, yields -1, the same value as a range with no numeric cell.
            If startIndex > endIndex OrElse count < startIndex OrElse count < endIndex Then
                Return -1
            End If
            ' num is an absolute row index in the table, not an offset from startIndex. For
            ' example, with startIndex 3 and the extreme in the first scanned row, the result is
            ' 3.
            For i As Integer = startIndex To endIndex
                If Decimal.TryParse(column.Table.Rows(i).Item(column.ColumnName).ToString, columnValue(i)) Then
                    If bln Then
                        If b Then
                            result = columnValue(i)
                            num = i
                        ElseIf result < columnValue(i) Then
                            result = columnValue(i)
                            num = i
                        End If
                    ElseIf Not bln Then
                        If b Then
                            result = columnValue(i)
                            num = i
                        ElseIf result > columnValue(i) Then
                            result = columnValue(i)
                            num = i
                        End If
                    End If
                    b = False
                End If
            Next
            Return num
        End Function

#End Region

#Region " Row計算処理 "

        ''' <summary>
        ''' DataRowから値を取得し、Max値を抽出する。
        ''' </summary>
        ''' <param name="row">値を取得するDataRow</param>
        ''' <param name="bln">true:最大値を返す false:最小値を返す</param>
        ''' <returns>
        ''' Max値またはMin値(DataRow取得失敗時は0.0を返す)
        ''' </returns>
        Public Shared Function ScopeMaxValue(ByVal row As DataRow, _
                                             Optional ByVal bln As Boolean = True) As Decimal
            ' Scans every column of the row's table in order. count is the last column index, so a
            ' table with no columns gives 0.
            Dim count As Integer = row.Table.Columns.Count - 1
            Dim b As Boolean
            Dim rowValue(count) As Decimal
            Dim result As Decimal
            b = True
            For i As Integer = 0 To count
                ' Cells are read by position and parsed from their text. Any cell whose text
                ' parses as Decimal competes, whatever the column's DataType, and all other cells
                ' are skipped.
                If Decimal.TryParse(row(i).ToString, rowValue(i)) Then
                    If bln Then
                        If b Then
                            result = rowValue(i)
                        ElseIf result < rowValue(i) Then
                            result = rowValue(i)
                        End If
                    ElseIf Not bln Then
                        If b Then
                            result = rowValue(i)
                        ElseIf result > rowValue(i) Then
                            result = rowValue(i)
                        End If
                    End If
                    b = False
                End If
            Next

            '--------------------------------------------------
            ' データが格納されていない時は 0 を返す
            '--------------------------------------------------
            If b Then
                Return 0
            Else
                Return result
            End If
            '--------------------------------------------------
        End Function
#End Region

#Region " DataTableの値の比較 "

        ''' <summary>
        ''' DataTableに格納されている値の巨大値・極小値を返す
        ''' </summary>
        ''' <param name="table">DataTable</param>
        ''' <param name="bln">
        ''' true:最大値を返す<para></para>
        ''' false:最小値を返す
        ''' </param>
        ''' <remarks>Decimalで比較される</remarks>
        Public Shared Function ScopeMaxValue(ByVal table As DataTable, _
                                             Optional ByVal bln As Boolean = True) As Decimal
            ' Every cell of every row is considered. Value_Column and Value_Row are counts rather
            ' than last indexes, hence the -1 in both loops.
            Dim Value_Column As Integer = table.Columns.Count
            Dim b As Boolean
            Dim Value_Row As Integer = table.Rows.Count
            Dim tableValue(Value_Column * Value_Row) As Decimal
            Dim result As Decimal
            b = True
            For i As Integer = 0 To (Value_Row - 1)
                For j As Integer = 0 To (Value_Column - 1)
                    ' tableValue(i) serves as scratch for the current cell and is reused for each
                    ' column of row i. Only result carries the running extreme, and cells that do
                    ' not parse are skipped.
                    If Decimal.TryParse(table.Rows(i).Item(j).ToString, tableValue(i)) Then
                        If bln Then
                            If b Then
                                result = tableValue(i)
                            ElseIf result < tableValue(i) Then
                                result = tableValue(i)
                            End If
                        ElseIf Not bln Then
                            If b Then
                                result = tableValue(i)
                            ElseIf result > tableValue(i) Then
                                result = tableValue(i)
                            End If
                        End If
                        ' b is cleared on the first parsed cell anywhere in the table, so the
                        ' first numeric cell in row-major order seeds result.
                        b = False
                    End If
                Next
            Next
            '--------------------------------------------------
            ' データが格納されていない時は 0 を返す
            '--------------------------------------------------
            If b Then
                ' 0 is returned when the table has no rows, no columns or no numeric cells.
                Return 0
            Else
                Return result
            End If
            '--------------------------------------------------
        End Function

#End Region

#Region " MyIIF "
        ''' <summary>
        ''' エクセルNiIFに代わり条件によってTrueStrかFalseStrを返す
        ''' </summary>
        ''' <param name="jyouken">条件</param>
        ''' <param name="TrueStr">文字列を返す</param>
        ''' <param name="FalseStr">文字列を返す</param>
        Public Shared Function MyIIF(ByVal jyouken As Boolean, _
                                            ByVal TrueStr As String, _
                                            ByVal FalseStr As String) As String
            ' This is a typed alternative to IIf. Both branch values are evaluated by the caller
            ' before the call; the condition only selects which one is returned.
            If jyouken Then
                Return TrueStr
            Else
                Return FalseStr
            End If
        End Function
        ''' <summary>
        ''' エクセルNiIFに代わり条件によってTrueIntかFalseIntを返す
        ''' </summary>
        ''' <param name="jyouken">条件</param>
        Public Shared Function MyIIF(ByVal jyouken As Boolean, _
                                     ByVal TrueInt As Integer, _
                                     ByVal FalseInt As Integer) As Integer
            If jyouken Then
                Return TrueInt
            Else
                Return FalseInt
            End If
        End Function
        ''' <summary>
        ''' エクセルNiIFに代わり条件によってTrueDecかFalseDecを返す
        ''' </summary>
        ''' <param name="jyouken">条件</param>
        Public Shared Function MyIIF(ByVal jyouken As Boolean, _
                                     ByVal TrueDec As Decimal, _
                                     ByVal FalseDec As Decimal) As Decimal
            If jyouken Then
                Return TrueDec
            Else
                Return FalseDec
            End If
        End Function

#End Region

#Region " MyRoundUp "
        ''' <summary>
        ''' <paramref name="Value"></paramref>を<paramref name="DecPoint"/>
        ''' の小数点で切り上げる。
        ''' </summary>
        ''' <param name="Value">対象の数値</param>
        ''' <param name="DecPoint">小数点の場所</param>
        ''' <param name="bln">false:少数判定を行った際に無視または、判定を行わない<para></para>
        ''' true:少数判定を行った際に<paramref name="DecPoint">によって指定した場所より小さな位が見つかった場合にMessageを生成する</param>
        ''' <param name="msg">少数判定を行った際Message生成時に表示させる文字列を指定する(省略可)</param>
        ''' <returns>切り上げられた数値</returns>
        ''' <remarks>
        ''' 小数点の値は<paramref name="DecPoint"></paramref>で指定し小数点から何桁表示するかによって切り上げられる<para></para>
        ''' 6桁目から切り上げる場合 -> DecPoint = 5
        ''' </remarks>
        Public Shared Function MyRoundUp(ByVal Value As Decimal, ByVal DecPoint As Integer, _
                                     Optional ByVal bln As Boolean = False _
                                   , Optional ByVal msg As String = "") As Decimal
            MyRoundUp = 0
            ' a is 10 raised to DecPoint, computed as Double and converted to Decimal. Multiplying
            ' by it moves the digits to be kept left of the decimal point; for example, DecPoint 2
            ' gives 100.
            Dim a As Decimal = 10 ^ DecPoint
            ' Positive values use Ceiling and zero or negative values use Floor, so rounding
            ' always goes away from zero. 1.231 becomes Ceiling(123.1)/100 = 1.24, and -1.231
            ' becomes Floor(-123.1)/100 = -1.24.
            If Decimal.Compare(Value, 0) > 0 Then
                MyRoundUp = Math.Ceiling(Value * a) / a
            Else
                MyRoundUp = Math.Floor(Value * a) / a
            End If

            '--------------------------------------------------
            ' 切り上げを行っていたらメッセージを表示
            '--------------------------------------------------
            If bln AndAlso DecPointUC(Value) > DecPoint Then
                ' A caller-supplied msg is placed on its own line above the standard text; an
                ' empty msg adds nothing.
                If msg <> "" Then msg &= Environment.NewLine

                ' DecPoint + 1 is the first digit position that is affected, matching the remark
                ' that DecPoint 5 acts from the sixth digit.
                Gslsn08.Win.Forms.MessageBoxCust.Show(msg & "小数点【第" & (DecPoint + 1) & "位】で切り上げられます。", "入力値の切り上げ", _
                                                      MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            '--------------------------------------------------

        End Function
#End Region

#Region " MyRoundDown "
        ''' <summary>
        ''' <paramref name="value"></paramref>を<paramref name="DecPoint"/>
        ''' の小数点で切り捨てる。
        ''' </summary>
        ''' <param name="value">対象の数値</param>
        ''' <param name="DecPoint">小数点の場所</param>
        ''' <param name="bln">false:少数判定を行った際に無視または、判定を行わない<para></para>
        ''' true:少数判定を行った際に<paramref name="DecPoint">によって指定した場所より小さな位が見つかった場合にMessageを生成する</param>
        ''' <param name="msg">少数判定を行った際Message生成時に表示させる文字列を指定する(省略可)</param>
        ''' <returns>切り捨てられた数値</returns>
        ''' <remarks>
        ''' 小数点の値は<paramref name="DecPoint"></paramref>で指定し小数点から何桁表示するかによって切り捨てられる<para></para>
        ''' 6桁目から切り捨てる場合 -> DecPoint = 5
        ''' </remarks>
        Public Shared Function MyRoundDown(ByVal value As Decimal, ByVal DecPoint As Integer _
                                         , Optional ByVal bln As Boolean = False _
                                         , Optional ByVal msg As String = "") As Decimal
            MyRoundDown = 0
            Dim a As Decimal = 10 ^ DecPoint
            ' Positive values use Floor and zero or negative values use Ceiling, so digits are cut
            ' toward zero. 1.239 with DecPoint 2 becomes 1.23, and -1.239 becomes
            ' Ceiling(-123.9)/100 = -1.23.
            If Decimal.Compare(value, 0) > 0 Then
                MyRoundDown = Math.Floor(value * a) / a
            Else
                MyRoundDown = Math.Ceiling(value * a) / a
            End If

            '--------------------------------------------------
            ' 切り捨てを行っていたらメッセージを表示
            '--------------------------------------------------
            If bln AndAlso DecPointUC(value) > DecPoint Then
                If msg <> "" Then msg &= Environment.NewLine

                Gslsn08.Win.Forms.MessageBoxCust.Show(msg & "小数点【第" & (DecPoint + 1) & "位】以下は切り捨てられます。", "入力値の切り捨て", _
                                                      MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            '--------------------------------------------------
        End Function
#End Region

#Region " MyRound "
        ''' <summary>
        ''' <paramref name="value"></paramref>を<paramref name="DecPoint"/>
        ''' の小数点で四捨五入する。
        ''' </summary>
        ''' <param name="value">対象の数値</param>
        ''' <param name="DecPoint">小数点の場所</param>
        ''' <param name="bln">true:少数判定を行った際に<paramref name="DecPoint">によって指定した場所より小さな位が見つかった場合にMessageを生成する<para></para>
        ''' false:少数判定を行った際に無視または、判定を行わない</param>
        ''' <param name="msg">少数判定を行った際Message生成時に表示させる文字列を指定する(省略可)</param>
        ''' <returns>四捨五入された数値</returns>
        ''' <remarks>
        ''' 小数点の値は<paramref name="DecPoint">で指定し小数点から何桁表示するかによって四捨五入される<para></para>
        ''' 6桁目から四捨五入する場合 -> DecPoint = 5
        ''' </remarks>
        Public Shared Function MyRound(ByVal value As Decimal, ByVal DecPoint As Integer, _
                                       Optional ByVal bln As Boolean = False _
                                     , Optional ByVal msg As String = "") As Decimal
            MyRound = 0
            Dim a As Decimal = 10 ^ DecPoint
            ' Rounds half away from zero: positive values add 0.5 and take Floor, all others
            ' subtract 0.5 and take Ceiling. With DecPoint 2, 1.235 gives 1.24, 1.234 gives
            ' Floor(123.9)/100 = 1.23, and -1.235 gives -1.24. Unlike Math.Round's default to-even
            ' rounding, 0.125 gives 0.13.
            If Decimal.Compare(value, 0) > 0 Then
                MyRound = Math.Floor((value * a) + 0.5D) / a
            Else
                MyRound = Math.Ceiling((value * a) - 0.5D) / a
            End If
            '--------------------------------------------------
            ' 四捨五入を行っていたらメッセージを表示
            '--------------------------------------------------
            If bln AndAlso DecPointUC(value) > DecPoint Then
                If msg <> "" Then msg &= Environment.NewLine

                Gslsn08.Win.Forms.MessageBoxCust.Show(msg & "小数点【第" & (DecPoint + 1) & "位】で四捨五入されます。", "入力値の四捨五入", _
                                                      MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            '--------------------------------------------------
        End Function

#End Region

#Region " 小数点の位を求める "
        ''' <summary>
        ''' 対象の数値の小数点の桁数を返す。
        ''' </summary>
        ''' <param name="value">対象の数</param>
        ''' <returns>
        ''' 対象の数の小数点の桁数を返す。
        ''' </returns>
        Public Shared Function DecPointUC(ByVal value As Decimal) As Integer
            Dim Result As Integer
            ' Floor rounds toward negative infinity, so the fractional part always lies in [0, 1).
            ' 1.25 gives 0.25, and -1.25 gives -1.25 - (-2) = 0.75; both count as 2 digits.
            Dim v As Decimal = Math.Floor(value)
            Dim ResultDec As Decimal = value - v

            If ResultDec = 0 Then
                Result = 0
            Else
                ' The count is the length of the fraction's text minus the leading 0 and the
                ' separator: 0.25 becomes "0.25", which gives 2. Because Decimal keeps its scale,
                ' 1.50 counts as 2 digits, not 1.
                Result = ResultDec.ToString().Length - 2
            End If

            Return Result
        End Function
#End Region

#Region " NumHalfConvert "

        ''' <summary>
        ''' 0-9の全角文字を半角文字に変換する。
        ''' </summary>
        ''' <param name="str">変換対象の文字列</param>
        ''' <returns>変換された文字列</returns>
        Public Shared Function NumHalfConvert(ByVal str As String) As String
            ' Only the ten full-width digits are mapped to ASCII digits. Other full-width
            ' characters, such as signs or the decimal point, are not converted, and a Nothing str
            ' throws.
            Return str.Replace("０", "0").Replace("１", "1").Replace("２", "2").Replace("３", "3").Replace("４", "4") _
                .Replace("４", "4").Replace("５", "5").Replace("６", "6").Replace("７", "7").Replace("８", "8").Replace("９", "9")
        End Function

#End Region

#Region " IsNumber "
        ''' <summary>
        ''' 文字列が数値にキャストできるかを返す。
        ''' </summary>
        ''' <param name="value">判別したい文字列</param>
        ''' <param name="bln">
        ''' 全角文字を判断する際 true:全角文字をふくむ場合 -> parameter-value:"１"
        ''' false:全角文字を含まない場合 -> parameter-value:"1" と記述する
        ''' </param>
        ''' <returns>
        ''' 対象の文字列が数値にキャストできる時 True
        ''' 対象の文字列が数値にキャストできない時 False
        ''' </returns>
        Public Shared Function NumberOf(ByVal value As String, _
                                        Optional ByVal bln As Boolean = False) As Boolean
            ' Assigning 0 sets the result to False. With bln True, full-width digits are
            ' normalized first, so "１２" counts as a number only when bln is True.
            NumberOf = 0
            Dim result As Decimal
            If bln Then
                NumberOf = Decimal.TryParse(NumHalfConvert(value), result)
            ElseIf Not bln Then
                ' Decimal.TryParse with default styles allows surrounding spaces, a sign, a
                ' decimal point and thousands separators in the current culture, so "1,000" is
                ' accepted but an exponent form such as "1e3" is not.
                NumberOf = Decimal.TryParse(value, result)
            End If
            Return NumberOf
        End Function
#End Region

#Region " MySgn "
        ''' <summary>
        ''' 引数の数値の符号に従って整数を返す。
        ''' 正の数(+) : 1 返す
        ''' 負の数(-) : -1 返す
        ''' 0 : 0 返す
        ''' </summary>
        ''' <param name="value">対象の値(数値)</param>
        ''' <returns>
        ''' 符号に従って適した整数(1,0,-1)を返す。
        ''' </returns>
        Public Shared Function MySgn(ByVal value As Decimal) As Integer
            ' Uses Decimal.Compare against 0: -0.01 gives -1 and 0.00 gives 0.
            If Decimal.Compare(value, 0) = 0 Then
                Return 0
            ElseIf Decimal.Compare(value, 0) > 0 Then
                Return 1
            Else
                Return -1
            End If
        End Function
#End Region

#Region " MyAbs "
        ''' <summary>
        ''' 数値を絶対値にし返す。
        ''' </summary>
        ''' <param name="value">対象の値</param>
        ''' <returns>対象の値の絶対値</returns>
        Public Shared Function MyAbs(ByVal value As Decimal) As Decimal
            ' Negates by multiplying by -1. Decimal's range is symmetric, so no input overflows;
            ' for example, -3.5 becomes 3.5.
            If Decimal.Compare(value, 0) < 0 Then
                Return value * -1
            Else
                Return value
            End If
        End Function
#End Region

#Region " StringSignPlus "
        ''' <summary>
        ''' 対象の文字列が正の数を表し、数値にキャスト可能な時、
        ''' 先頭に正の符号<c>"+"</c>を付加する。
        ''' </summary>
        ''' <param name="str">変換する文字列</param>
        ''' <returns>
        ''' 正の数の文字列:
        ''' 先頭に<c>"+"</c>付加する。<para></para>
        ''' 負または0の数の文字列
        ''' そのまま返す。<para></para>
        ''' 数値にキャストできない文字列
        ''' Nothingを返す
        ''' </returns>
        Public Shared Function StringSignPlus(ByVal str As String) As String
            Dim result As Decimal
            ' Parsing uses Decimal.TryParse defaults, and a positive result is written out again
            ' from the parsed Decimal, so the input's formatting is not kept. " 1,000" becomes
            ' "+1000" and "+5" becomes "+5".
            If Decimal.TryParse(str, result) Then
                '正で有る時
                If Decimal.Compare(result, 0) > 0 Then
                    Return "+" & result.ToString
                Else
                    ' Zero and negative inputs come back exactly as given; "-1,000" keeps its
                    ' separator.
                    Return str
                End If
            Else
                ' Text that does not parse gives Nothing, not an empty string, and so does a
                ' Nothing input, since TryParse returns False for it.
                Return Nothing
            End If
        End Function
#End Region

    End Class
End Namespace
