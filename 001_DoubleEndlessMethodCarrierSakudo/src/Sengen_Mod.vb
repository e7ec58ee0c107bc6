' Holds the program's shared tables, page line constants and a unit conversion factor. The tables
' cover span and wire input data plus alignment and clearance results in CGS and SI units. DSset
' rebuilds the data set by clearing DS, then disposing, replacing, naming and adding each table,
' so code must read these fields again after calling it.
Option Strict Off
Option Explicit On
Imports DMNTTower

Module Sengen_Mod
    '変数
    Public DS As New DataSet
    Public Keidt As New DataTable
    Public KenKeidt As New DataTable
    Public cmbWiredt As New DataTable
    Public SekkeiJokendt As New DataTable
    Public WireRikakuResult As New DataTable
    Public sWireSenkeiKekkadt_CGS As New DataTable 'ワイヤＣＧＳ（線形）
    Public sWireSenkeiKekkadt_SI As New DataTable 'ワイヤＳＩ（線形）
    Public sWireRikakuKekkadt_CGS As New DataTable 'ワイヤＣＧＳ（離隔）
    Public sWireRikakuKekkadt_SI As New DataTable 'ワイヤＳＩ（離隔）
    Public Sakudoumeidt As New DataTable
    Public intSakudoSu As Integer
    Public intRikakuSu As Integer
    Public ipBox As String
    ''' <summary>
    ''' The upper bound is MAXLINE, so the array holds 11 entries with indexes 0 through 10.
    ''' </summary>
    Public line(MAXLINE) As String
    Public Const MAXLINE As Integer = 10 '１ページの行数
    Public linecnt As Integer '行数カウント用
    ''' <summary>
    ''' Unit system codes, where CGS is 0 and SI is 1.
    ''' </summary>
    Public Const CGS As Integer = 0
    Public Const SI As Integer = 1

    Public ggblnWireRikakuJoken As Boolean
    '定数　換算係数
    Public Const HENKAN As Decimal = 9.80665D

#Region "SampleClass"
    Public Class SampleClass
    End Class
#End Region
    Public Sub DSset()
        ' Reset removes the old tables from DS, so the new tables below can be added without
        ' clashing with existing names.
        DS.Reset()

        ' Each table is disposed and replaced by a new empty one. Any reference kept to the old
        ' object no longer belongs to DS.
        Keidt.Dispose()
        Keidt = New DataTable
        KenKeidt.Dispose()
        KenKeidt = New DataTable
        cmbWiredt.Dispose()
        cmbWiredt = New DataTable
        SekkeiJokendt.Dispose()
        SekkeiJokendt = New DataTable
        WireRikakuResult.Dispose()
        WireRikakuResult = New DataTable
        sWireSenkeiKekkadt_CGS.Dispose()
        sWireSenkeiKekkadt_CGS = New DataTable
        sWireSenkeiKekkadt_SI.Dispose()
        sWireSenkeiKekkadt_SI = New DataTable
        sWireRikakuKekkadt_CGS.Dispose()
        sWireRikakuKekkadt_CGS = New DataTable
        sWireRikakuKekkadt_SI.Dispose()
        sWireRikakuKekkadt_SI = New DataTable

        Sakudoumeidt.Dispose()
        Sakudoumeidt = New DataTable

        ' Each name is set before Add and must be unique within DS, or Add throws.
        Keidt.TableName = "径間データ"

        DS.Tables.Add(Keidt)

        KenKeidt.TableName = "検討径間データ"

        DS.Tables.Add(KenKeidt)

        cmbWiredt.TableName = "入力ワイヤデータ"

        DS.Tables.Add(cmbWiredt)

        SekkeiJokendt.TableName = "設計条件データ"

        DS.Tables.Add(SekkeiJokendt)

        WireRikakuResult.TableName = "計算結果データ"

        DS.Tables.Add(WireRikakuResult)

        sWireSenkeiKekkadt_CGS.TableName = "ワイヤCGS(線形結果)"

        DS.Tables.Add(sWireSenkeiKekkadt_CGS)

        sWireSenkeiKekkadt_SI.TableName = "ワイヤSI(線形結果)"

        DS.Tables.Add(sWireSenkeiKekkadt_SI)

        sWireRikakuKekkadt_CGS.TableName = "ワイヤCGS(離隔結果)"

        DS.Tables.Add(sWireRikakuKekkadt_CGS)

        sWireRikakuKekkadt_SI.TableName = "ワイヤSI(離隔結果)"

        DS.Tables.Add(sWireRikakuKekkadt_SI)

        Sakudoumeidt.TableName = "索道名"

        DS.Tables.Add(Sakudoumeidt)
    End Sub
End Module
