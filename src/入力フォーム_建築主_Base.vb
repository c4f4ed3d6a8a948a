''' <summary>建築主フォームコントローラークラス</summary>
Public Class 入力フォーム_建築主_Base
    Inherits EntityMasterControl(Of JALMETRO.Entity.建築主)

End Class
