''' <summary>
''' Fixes the shared entity editor base to the 計画書_住戸に関する事項 entity type.
''' </summary>
Public Class 入力フォーム_住戸に関する事項_Base
    Inherits EntityMasterControl(Of Entity.計画書_住戸に関する事項)

End Class
