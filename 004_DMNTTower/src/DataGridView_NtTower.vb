''' <summary>NTタワーメンテナンスの一覧 (見出しはフォームの表で表す)</summary>
Public Class DataGridView_NtTower
    Inherits Gslsn08.Win.Forms.DataGridView_Cust
End Class
