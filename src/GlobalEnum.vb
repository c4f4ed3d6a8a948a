''' <summary>
''' グローバル列挙型クラス
''' </summary>
Public Class GlobalEnum
    ''' <summary>
    ''' 申請書作成画面のメニューボタンのイベントコード. 0 means "no section" to RequestInputControl,
    ''' and after 申請書データ読込 it calls MenuButtonClick(11) for 第一面 and (12) for 第二面.
    ''' </summary>
    Enum MenuButtonIndex As Integer
        計画_第一面 = 11
        計画_第二面
        計画_第三面
        計画_第四面
        計画_第五面
        計画_注意事項
        計画_委任状
        計画_設計内容説明書_住宅
        計画_設計内容説明書_非住宅通常版
        計画_設計内容説明書_非住宅詳細版
        計画_取下げ届
    End Enum
End Class
