Namespace Entity

''' <summary>
''' 見取図クラス
''' </summary>
Public Class 見取図_配置図

    ''' <summary>
    ''' ファイル名
    ''' </summary>
    Public Property ファイル名 As String = String.Empty
    ''' <summary>
    ''' 一時ファイルフラグ
    ''' </summary>
    Public Property 一時ファイルフラグ As Boolean?
End Class
End Namespace
