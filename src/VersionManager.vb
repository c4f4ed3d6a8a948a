''' <summary>
''' 別バージョンで保存されたデータを現在のエンティティ構成に合わせる.
''' </summary>
Public Class VersionManager

    ''' <summary>
    ''' 読み込んだエンティティを、保存時のバージョン (基本情報.バージョン) から現在の構成へ変換する.
    ''' </summary>
    Public Shared Sub ConvertEntity(ByVal entity As Entity.申請書)
        Call ConvertEntity(entity, entity.基本情報.バージョン)
    End Sub

    ''' <summary>
    ''' 読み込んだエンティティを、指定バージョンの構成から現在の構成へ変換する.
    ''' The code shows two differences between versions. Items renamed up to version 1.0.0.7 are
    ''' taken over while loading by the Obsolete write-only properties of the older page classes.
    ''' The older seven-page layout (第四面 見取図・配置図, 第五面 非住宅, 第六面 住宅, 第七面 住戸) is not
    ''' held by the current 計画書 at all, and the code names neither the version at which the layout
    ''' changed nor how the older pages map onto 第四面 集約版. So nothing is converted here.
    ''' </summary>
    Public Shared Sub ConvertEntity(ByVal entity As Entity.申請書, ByVal バージョン As String)
    End Sub

End Class
