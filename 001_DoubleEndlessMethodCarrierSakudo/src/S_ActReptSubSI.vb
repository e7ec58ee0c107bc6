' 支柱の荷重検討の小帳票 (SI)。中身は S_ActReptSub (S_ActReptSubCGS.vb) が単位を替えて作る。

''' <summary>支柱の荷重検討 1 ページ目 (SI): 表題と設計条件</summary>
Public Class S_ActRept_01
    Inherits S_ActReptSub
    Public Sub New()
        MyBase.New(True, 1)
    End Sub
End Class
''' <summary>2 ページ目 (SI): 主索の張力</summary>
Public Class S_ActRept_02
    Inherits S_ActReptSub
    Public Sub New()
        MyBase.New(True, 2)
    End Sub
End Class
''' <summary>3 ページ目 (SI): 横行索の暴風時張力</summary>
Public Class S_ActRept_03
    Inherits S_ActReptSub
    Public Sub New()
        MyBase.New(True, 3)
    End Sub
End Class
''' <summary>3 ページ目 (SI): 巻上索の暴風時張力</summary>
Public Class S_ActRept_04
    Inherits S_ActReptSub
    Public Sub New()
        MyBase.New(True, 4)
    End Sub
End Class
''' <summary>3 ページ目 (SI): 索に加わる風荷重</summary>
Public Class S_ActRept_05
    Inherits S_ActReptSub
    Public Sub New()
        MyBase.New(True, 5)
    End Sub
End Class
''' <summary>4 ページ目 (SI): 支柱に加わる荷重 (作業時)</summary>
Public Class S_ActRept_26_1
    Inherits S_ActReptSub
    Public Sub New()
        MyBase.New(True, 6)
    End Sub
End Class
''' <summary>5 ページ目 (SI): 支柱に加わる荷重 (暴風時) と検討結果</summary>
Public Class S_ActRept_26_2
    Inherits S_ActReptSub
    Public Sub New()
        MyBase.New(True, 7)
    End Sub
End Class
