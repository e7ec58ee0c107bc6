Partial Public Class ARptShityuuKyoudoMon_No5
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下の手順逐次例は ActiveReports デザイナで必要です。
    'メモ: コンピュータの [スタート] メニューから [設定] メニュー項目を選択した後 [コントロール パネル] を選択し、
    '      [プログラムの追加と削除] ダブルクリックします。
    'メモ: [ActiveReports 5.0] を選択した後、[変更] をクリックします。
    '      [追加または削除] ページで [ActiveReports] を選択し、[変更] をクリックします。
    'メモ: [ActiveReports デザイナ コンポーネント] をダブルクリックします。
    'メモ: ActiveReports デザイナを使用する前に、プロジェクトを一度ビルドする必要があります。
    'メモ: ActiveReports デザイナを開くには Visual Studio の [表示] メニューの [デザイナ] を選択します。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは、ActiveReports デザイナで必要です。
    'メモ: コンピュータの [スタート] メニューから [設定] メニュー項目を選択した後 [コントロール パネル] を選択し、
    '      [プログラムの追加と削除] ダブルクリックします。
    'メモ: [ActiveReports 5.0] を選択した後、[変更] をクリックします。
    '      [追加または削除] ページで [ActiveReports] を選択し、[変更] をクリックします。
    'メモ: [ActiveReports デザイナ コンポーネント] をダブルクリックします。
    'メモ: ActiveReports デザイナを使用する前に、プロジェクトを一度ビルドする必要があります。
    'メモ: ActiveReports デザイナを開くには Visual Studio の [表示] メニューの [デザイナ] を選択します。
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
End Class
