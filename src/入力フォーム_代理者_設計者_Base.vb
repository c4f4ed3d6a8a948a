''' <summary>代理者・設計者フォームコントローラークラス</summary>
Public Class 入力フォーム_代理者_設計者_Base
    Inherits EntityMasterControl(Of JALMETRO.Entity.代理者_設計者)


End Class
