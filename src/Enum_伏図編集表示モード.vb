''' <summary>
''' マスタ参照/登録ダイアログの呼出しモード. 帳票入力 (0) is the 建築主 master of マスタ参照ダイアログ and the
''' apply-only mode of the 登録 dialogs; 登録 (1) saves to the master file.
''' </summary>
Public Enum Enum_伏図編集表示モード As Integer
    帳票入力 = 0
    登録 = 1
End Enum
