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
    ''' The only layout differences the code shows are the items renamed up to version 1.0.0.7, and
    ''' those are already taken over while loading by the entities' Obsolete write-only properties.
    ''' The current layout (第四面 集約版, 第五面 住戸) holds no such members, so nothing is left to
    ''' convert here.
    ''' </summary>
    Public Shared Sub ConvertEntity(ByVal entity As Entity.申請書, ByVal バージョン As String)
    End Sub

End Class
