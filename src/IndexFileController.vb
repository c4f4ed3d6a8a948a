' Keeps an XML index of properties (物件) and their applications (申請書) in one file. The file is
' loaded once into an in-memory document when the controller is built, and most changes write it
' back at once. Adding and removing applications keep each 物件's summary fields in step with its
' applications, and removing the last application also deletes that property's data folder.
' Searches and lookups read the in-memory document with XPath and LINQ. The lock methods mark a 物件
' with LockID, LockUser and LockTime attributes keyed to the process ID, and among the instance
' methods only Lock物件 reloads the file before acting.
Imports System.Xml.XPath
Imports System.IO

Public Class IndexFileController

    ''' <summary>
    ''' Taken from AppSettings once and used as the target of every save.
    ''' </summary>
    Dim _filePath As String
    ''' <summary>
    ''' Every instance method reads or edits this document, and elements handed out by the lookups
    ''' are live nodes of it, so edits made by callers show up here and reach disk on the next save.
    ''' </summary>
    Dim _doc As XDocument

    Public Sub New()
        '基本ファイルパス取得
        _filePath = AppSettings.GetIndexFilePath()
        ' A missing file gives an empty root element, and nothing is written until the first save.
        If Not File.Exists(_filePath) Then
            '作成
            _doc = New XDocument()
            _doc.Add(New XElement("申請書インデックス"))
        Else
            '読み込み
            _doc = XDocument.Load(_filePath)
        End If

    End Sub

    ''' <summary>
    ''' 申請書をインデックスファイルに追加する
    ''' </summary>
    ''' <param name="entity"></param>
    ''' <remarks></remarks>
    Public Sub Add申請書(ByVal entity As Entity.申請書)
        '日付
        Dim currentDate As String = DateTime.Now.ToString("yyyyMMddHHmmss")

        '物件
        Dim e物件 As XElement = _doc.XPathSelectElement(String.Format("//物件[物件ID='{0}']", entity.物件ID))
        ' A new 物件 gets every summary child as an empty element so that the value assignments
        ' after this block have an element to write to, for new and existing properties alike.
        If e物件 Is Nothing Then
            e物件 = New XElement("物件")
            e物件.Add(New XElement("物件ID", entity.物件ID))

            e物件.Add(New XElement("物件名", entity.物件名))
            e物件.Add(New XElement("建築主名"))
            e物件.Add(New XElement("代理者名"))
            e物件.Add(New XElement("設計者名"))
            e物件.Add(New XElement("地名地番_都道府県"))
            e物件.Add(New XElement("地名地番_市区郡"))
            e物件.Add(New XElement("地名地番_区町村"))
            e物件.Add(New XElement("地名地番_番地"))
            ' 作成日 is set only on creation, while 更新日 is rewritten on every call; both are
            ' fixed-width yyyyMMddHHmmss strings, so string order is time order, which the sorts
            ' in Remove申請書 and Search物件_重複物件 rely on.
            e物件.Add(New XElement("作成日", currentDate))
            e物件.Add(New XElement("更新日"))

            _doc.Element("申請書インデックス").Add(e物件)
        End If

        '物件更新
        e物件.<建築主名>.Value = entity.建築主名
        e物件.<代理者名>.Value = entity.代理者名
        e物件.<設計者名>.Value = entity.設計者名
        e物件.<地名地番_都道府県>.Value = entity.地名地番_都道府県
        e物件.<地名地番_市区郡>.Value = entity.地名地番_市区郡
        e物件.<地名地番_区町村>.Value = entity.地名地番_区町村
        e物件.<地名地番_番地>.Value = entity.地名地番_番地
        e物件.<更新日>.Value = currentDate

        '申請書
        Dim e申請書 As XElement = e物件.XPathSelectElement(String.Format("申請書[申請書ID='{0}']", entity.申請書ID))
        If e申請書 Is Nothing Then
            e申請書 = New XElement("申請書")
            e申請書.Add(New XElement("申請書ID", entity.申請書ID))

            ' 判定区分 and 申請書種別 are written only when the application is created; later calls for the
            ' same ID leave them unchanged.
            e申請書.Add(New XElement("判定区分", entity.判定区分))
            e申請書.Add(New XElement("申請書種別", entity.申請書種別))
            e申請書.Add(New XElement("申請日"))
            e申請書.Add(New XElement("建築主名"))
            e申請書.Add(New XElement("代理者名"))
            e申請書.Add(New XElement("設計者名"))
            e申請書.Add(New XElement("地名地番_都道府県"))
            e申請書.Add(New XElement("地名地番_市区郡"))
            e申請書.Add(New XElement("地名地番_区町村"))
            e申請書.Add(New XElement("地名地番_番地"))
            e申請書.Add(New XElement("備考"))
            e申請書.Add(New XElement("作成日", currentDate))
            e申請書.Add(New XElement("更新日"))

            e物件.Add(e申請書)
        End If

        '申請書更新
        e申請書.<申請日>.Value = If(entity.申請日 IsNot Nothing, entity.申請日.Value.ToString("yyyyMMdd"), String.Empty)
        e申請書.<建築主名>.Value = entity.建築主名
        e申請書.<代理者名>.Value = entity.代理者名
        e申請書.<設計者名>.Value = entity.設計者名
        e申請書.<地名地番_都道府県>.Value = entity.地名地番_都道府県
        e申請書.<地名地番_市区郡>.Value = entity.地名地番_市区郡
        e申請書.<地名地番_区町村>.Value = entity.地名地番_区町村
        e申請書.<地名地番_番地>.Value = entity.地名地番_番地
        e申請書.<備考>.Value = entity.備考
        e申請書.<更新日>.Value = currentDate

        ' The whole document is saved on every call.
        _doc.Save(_filePath)

    End Sub

    ''' <summary>
    ''' 申請書をインデックスファイルから削除する
    ''' </summary>
    ''' <param name="申請書ID"></param>
    ''' <remarks></remarks>
    Public Sub Remove申請書(ByVal 申請書ID As String)
        ' Searches the whole document and takes the first match in document order; an unknown ID
        ' changes nothing and saves nothing.
        Dim e申請書 As XElement = _doc.XPathSelectElement(String.Format("//申請書[申請書ID='{0}']", 申請書ID))
        If e申請書 IsNot Nothing Then
            ' Add申請書 always places applications directly under their 物件, so the parent is the
            ' property.
            Dim e物件 = e申請書.Parent
            Dim 物件ID = e物件.<物件ID>.Value

            '申請書を削除
            e申請書.Remove()

            ' The count is taken after the removal. When no applications remain, the folder named
            ' by the 物件ID under DataPath is deleted recursively before the save below, so if the
            ' delete throws, the file keeps the old entry while memory no longer does.
            If e物件.Elements("申請書").Count = 0 Then
                '申請書がない場合、物件を削除
                e物件.Remove()

                '物件フォルダを削除
                Directory.Delete(Path.Combine(AppSettings.UserConfig.DataPath, 物件ID), True)
            Else
                '物件更新
                Dim newer申請書 As XElement = _doc.XPathSelectElements(String.Format("//物件[物件ID='{0}']/申請書", 物件ID)).OrderByDescending(Function(x) x.<更新日>.Value).FirstOrDefault()

                ' newer申請書 cannot be Nothing here, because this branch runs only when at least one
                ' application remains; it is the one with the greatest 更新日 string, and its fields
                ' replace the summary.
                e物件.<建築主名>.Value = newer申請書.<建築主名>.Value
                e物件.<代理者名>.Value = newer申請書.<代理者名>.Value
                e物件.<設計者名>.Value = newer申請書.<設計者名>.Value
                e物件.<地名地番_都道府県>.Value = newer申請書.<地名地番_都道府県>.Value
                e物件.<地名地番_市区郡>.Value = newer申請書.<地名地番_市区郡>.Value
                e物件.<地名地番_区町村>.Value = newer申請書.<地名地番_区町村>.Value
                e物件.<地名地番_番地>.Value = newer申請書.<地名地番_番地>.Value
                ' The property's 更新日 is set to the current time rather than copied from the chosen
                ' application.
                e物件.<更新日>.Value = DateTime.Now.ToString("yyyyMMddHHmmss")
            End If

            ' Both branches save here.
            _doc.Save(_filePath)
        End If
    End Sub

    ''' <summary>
    ''' 物件を検索する
    ''' </summary>
    ''' <param name="物件名"></param>
    ''' <param name="建築主名"></param>
    ''' <param name="代理者名"></param>
    ''' <param name="設計者名"></param>
    ''' <param name="住所_都道府県"></param>
    ''' <param name="住所_市区郡"></param>
    ''' <param name="exclude物件ID"></param>
    ''' <returns></returns>
    ''' <remarks>
    ''' 検索文字列設定
    ''' 　空白　・・・　すべて
    ''' 　文字　・・・　部分一致
    ''' </remarks>
    Public Function Search物件(ByVal 物件名 As String, 建築主名 As String, 代理者名 As String, 設計者名 As String, ByVal 住所_都道府県 As String, ByVal 住所_市区郡 As String, Optional ByVal exclude物件ID As String = Nothing) As IEnumerable(Of XElement)
        ' Starts from every 物件 anywhere in the document; with every argument null or empty, all of
        ' them are returned.
        Dim query = _doc.XPathSelectElements("//物件")

        If Not String.IsNullOrEmpty(物件名) Then
            ' Filters combine with AND and run lazily, so the result reflects the document at
            ' enumeration time. Like treats characters such as ? and # in the search text as
            ' pattern characters, while [ is matched as itself.
            query = query.Where(Function(x) x.<物件名>.Value Like GetSearchString(物件名))
        End If
        If Not String.IsNullOrEmpty(建築主名) Then
            query = query.Where(Function(x) x.<建築主名>.Value Like GetSearchString(建築主名))
        End If
        If Not String.IsNullOrEmpty(代理者名) Then
            query = query.Where(Function(x) x.<代理者名>.Value Like GetSearchString(代理者名))
        End If
        If Not String.IsNullOrEmpty(設計者名) Then
            query = query.Where(Function(x) x.<設計者名>.Value Like GetSearchString(設計者名))
        End If
        If Not String.IsNullOrEmpty(住所_都道府県) Then
            query = query.Where(Function(x) x.<地名地番_都道府県>.Value Like GetSearchString(住所_都道府県))
        End If
        If Not String.IsNullOrEmpty(住所_市区郡) Then
            query = query.Where(Function(x) x.<地名地番_市区郡>.Value Like GetSearchString(住所_市区郡))
        End If
        ' The excluded ID is compared for exact inequality, not as a pattern.
        If Not String.IsNullOrEmpty(exclude物件ID) Then
            query = query.Where(Function(x) x.<物件ID>.Value <> exclude物件ID)
        End If

        Return query
    End Function

    ''' <summary>
    ''' 重複物件を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Search物件_重複物件() As IEnumerable(Of XElement)
        ' All properties are sorted newest 更新日 first and grouped on six fields. Because GroupBy
        ' keeps source order, taking the first of each group yields its most recently updated
        ' member. For example, three 物件 sharing name, owner and address yield one result, the
        ' newest; 代理者名 and 設計者名 are not part of the key.
        Dim query = Search物件(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing).OrderByDescending(Function(x) x.<更新日>.Value).GroupBy(Function(x) New With {
            Key .物件名 = x.<物件名>.Value,
            Key .建築主名 = x.<建築主名>.Value,
            Key .地名地番_都道府県 = x.<地名地番_都道府県>.Value,
            Key .地名地番_市区郡 = x.<地名地番_市区郡>.Value,
            Key .地名地番_区町村 = x.<地名地番_区町村>.Value,
            Key .地名地番_番地 = x.<地名地番_番地>.Value}).Where(Function(group) group.Count > 1).Select(Function(group) group.First)

        Return query

    End Function


    ''' <summary>
    ''' Loads its own document from filePath on each call and never touches _doc. Its filters read
    ''' the elements 代表者名, 住所_都道府県 and 住所_市区郡 of that file, where Search物件 reads 建築主名 and 地名地番_
    ''' elements.
    ''' </summary>
    Public Shared Function Search物件_建築確認申請書作成ツール(ByVal filePath As String, ByVal 物件名 As String, 建築主名 As String, 代理者名 As String, 設計者名 As String, ByVal 住所_都道府県 As String, ByVal 住所_市区郡 As String, Optional ByVal exclude物件ID As String = Nothing) As IEnumerable(Of XElement)
        Dim doc = XDocument.Load(filePath)
        Dim query = doc.XPathSelectElements("//物件")

        If Not String.IsNullOrEmpty(物件名) Then
            query = query.Where(Function(x) x.<物件名>.Value Like GetSearchString(物件名))
        End If
        If Not String.IsNullOrEmpty(建築主名) Then
            query = query.Where(Function(x) x.<代表者名>.Value Like GetSearchString(建築主名))
        End If
        If Not String.IsNullOrEmpty(代理者名) Then
            query = query.Where(Function(x) x.<代理者名>.Value Like GetSearchString(代理者名))
        End If
        If Not String.IsNullOrEmpty(設計者名) Then
            query = query.Where(Function(x) x.<設計者名>.Value Like GetSearchString(設計者名))
        End If
        If Not String.IsNullOrEmpty(住所_都道府県) Then
            query = query.Where(Function(x) x.<住所_都道府県>.Value Like GetSearchString(住所_都道府県))
        End If
        If Not String.IsNullOrEmpty(住所_市区郡) Then
            query = query.Where(Function(x) x.<住所_市区郡>.Value Like GetSearchString(住所_市区郡))
        End If
        If Not String.IsNullOrEmpty(exclude物件ID) Then
            query = query.Where(Function(x) x.<物件ID>.Value <> exclude物件ID)
        End If

        Return query
    End Function

    ''' <summary>
    ''' Turns user text into a Like pattern for substring matching.
    ''' </summary>
    Private Shared Function GetSearchString(searchString As String) As String
        If Not String.IsNullOrEmpty(searchString) Then
            ' The text is trimmed, wrapped in * wildcards, and each [ becomes [[] so that it
            ' matches itself; for example "A[1" becomes "*A[[]1*". Text of only spaces becomes
            ' "**", which matches everything.
            Return "*" + searchString.Trim().Replace("[", "[[]") + "*"
        Else
            Return "*"
        End If
    End Function

    ''' <summary>
    ''' 物件を取得する
    ''' </summary>
    ''' <param name="物件ID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get物件(ByVal 物件ID As String) As XElement
        ' Returns Nothing when no 物件 has the ID.
        Return _doc.XPathSelectElement(String.Format("//物件[物件ID='{0}']", 物件ID))
    End Function

    ''' <summary>
    ''' 申請書を取得する
    ''' </summary>
    ''' <param name="申請書ID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get申請書(ByVal 申請書ID As String) As XElement
        Return _doc.XPathSelectElement(String.Format("//申請書[申請書ID='{0}']", 申請書ID))
    End Function

    ''' <summary>
    ''' 申請書数を取得する
    ''' </summary>
    ''' <param name="物件ID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Count申請書(ByVal 物件ID As String) As Integer
        ' An unknown 物件ID gives 0.
        Return _doc.XPathSelectElements(String.Format("//物件[物件ID='{0}']/申請書", 物件ID)).Count()
    End Function

    ''' <summary>
    ''' 最新の申請書IDを取得する
    ''' </summary>
    ''' <param name="物件ID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetLatest申請書ID(ByVal 物件ID As String) As String
        ' Orders by 申請日 and then 作成日, both newest first, so applications without a 申請日 (stored
        ' empty) come last; an unknown property or one with no applications gives an empty string.
        Dim e申請書 As XElement = _doc.XPathSelectElements(String.Format("//物件[物件ID='{0}']/申請書", 物件ID)).OrderByDescending(Function(x) x.<申請日>.Value).ThenByDescending(Function(x) x.<作成日>.Value).FirstOrDefault()

        If e申請書 Is Nothing Then
            Return String.Empty
        End If

        Return e申請書.<申請書ID>.Value
    End Function

    ''' <summary>
    ''' 申請書名を取得する
    ''' </summary>
    ''' <param name="申請書ID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get申請書名(ByVal 申請書ID As String) As String

        ' The ID must exist in the index, since the lines below read members of the result without
        ' a check.
        Dim e申請書 As XElement = _doc.XPathSelectElement(String.Format("//申請書[申請書ID='{0}']", 申請書ID))

        Dim 申請書種別 As Integer = CommonTools.ValInt(e申請書.<申請書種別>.Value)
        Dim 判定区分 As Integer = GlobalConst.Get判定区分(e申請書.<判定区分>.Value)
        ' Counts sibling applications whose ID is less than or equal to this one as strings, with
        ' the same 申請書種別 and the same 判定区分; for 申請書種別 3 the 判定区分 is ignored. The application
        ' counts itself, so the first gets no suffix, and the third of the same kind becomes name
        ' + " (3)".
        Dim 重複数 As Integer = e申請書.Parent.Elements("申請書").Count(Function(x) (x.<申請書ID>.Value <= 申請書ID AndAlso CommonTools.ValInt(x.<申請書種別>.Value) = 申請書種別 AndAlso (GlobalConst.Get判定区分(x.<判定区分>.Value) = 判定区分 OrElse 申請書種別 = 3)))

        Return GlobalConst.Get申請書種別名(判定区分, 申請書種別) + If(重複数 > 1, String.Format(" ({0})", 重複数), String.Empty)
    End Function

    ''' <summary>
    ''' 物件名が使われているか調べる
    ''' </summary>
    ''' <param name="物件名">調べる物件名</param>
    ''' <param name="物件ID">除外する物件ID</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Check物件名(ByVal 物件名 As String, Optional ByVal 物件ID As String = "") As Boolean
        ' Exact equality on the name; the default empty 物件ID excludes only a property whose ID is
        ' itself empty.
        Return _doc.Descendants("物件").Any(Function(x) x.<物件名>.Value = 物件名 AndAlso x.<物件ID>.Value <> 物件ID)
    End Function

    ''' <summary>
    ''' 物件のロック状態を調べる
    ''' </summary>
    ''' <param name="物件ID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CheckLocked物件(ByVal 物件ID As String) As LockResult
        ' Reads the in-memory document without reloading, so it reflects the file as of the last
        ' load.
        Dim target As XElement = _doc.XPathSelectElement(String.Format("//物件[物件ID='{0}']", 物件ID))

        If target Is Nothing Then
            Return LockResult.NotFound
        End If

        ' A lock held by this process's own ID is reported as NotLocked.
        Dim target_LockID As XAttribute = target.Attribute("LockID")

        '他のプロセスからロックされていないか？
        If target_LockID IsNot Nothing AndAlso target_LockID.Value <> AppSettings.ProcessID Then
            Return LockResult.Locked
        End If

        Return LockResult.NotLocked
    End Function

    ''' <summary>
    ''' 物件をロックする
    ''' </summary>
    ''' <param name="物件ID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Lock物件(ByVal 物件ID As String) As LockResult
        ' Another process may have locked or changed the file since this controller read it, so
        ' the lock is checked and saved against the file as it is now.
        If File.Exists(_filePath) Then _doc = XDocument.Load(_filePath)
        ' _doc has just been replaced, so in-memory edits that were not yet saved are gone, and
        ' elements handed out earlier no longer belong to the document being saved.
        Dim target As XElement = _doc.XPathSelectElement(String.Format("//物件[物件ID='{0}']", 物件ID))

        If target Is Nothing Then
            Return LockResult.NotFound
        End If

        Dim target_LockID As XAttribute = target.Attribute("LockID")

        '他のプロセスからロックされていないか？
        If target_LockID IsNot Nothing AndAlso target_LockID.Value <> AppSettings.ProcessID Then
            Return LockResult.Locked
        Else
            ' Relocking by the same process overwrites LockUser and LockTime with current values.
            target.SetAttributeValue("LockID", AppSettings.ProcessID)
            target.SetAttributeValue("LockUser", Environment.UserName)
            target.SetAttributeValue("LockTime", DateTime.Now.ToString("yyyyMMddHHmmss"))

            _doc.Save(_filePath)

            Return LockResult.Success
        End If
    End Function

    ''' <summary>
    ''' 物件をアンロックする
    ''' </summary>
    ''' <param name="物件ID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Unlock物件(ByVal 物件ID As String, Optional forced As Boolean = False) As LockResult
        Dim target As XElement = _doc.XPathSelectElement(String.Format("//物件[物件ID='{0}']", 物件ID))

        If target Is Nothing Then
            Return LockResult.NotFound
        End If

        Dim target_LockID As XAttribute = target.Attribute("LockID")
        If target_LockID Is Nothing Then
            Return LockResult.NotLocked
        End If

        ' forced skips the owner check, so a lock held by any process can be cleared.
        If Not forced Then
            '他のプロセスからロックされていないか？
            If target_LockID.Value <> AppSettings.ProcessID Then
                Return LockResult.Locked
            End If
        End If

        ' All three lock attributes are dropped together; removing an attribute that is absent
        ' does nothing.
        target.Attributes("LockID").Remove()
        target.Attributes("LockUser").Remove()
        target.Attributes("LockTime").Remove()
        _doc.Save(_filePath)

        Return LockResult.Success
    End Function

    ''' <summary>
    ''' すべての物件をアンロックする
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function UnlockAll物件() As LockResult
        ' Selects every locked 物件, whichever process holds the lock, and returns NotFound when
        ' none is locked.
        Dim targets As IEnumerable(Of XElement) = _doc.XPathSelectElements("//物件[@LockID]")

        If targets.Count() = 0 Then
            Return LockResult.NotFound
        End If

        For Each target In targets
            target.Attributes("LockID").Remove()
            target.Attributes("LockUser").Remove()
            target.Attributes("LockTime").Remove()
        Next

        _doc.Save(_filePath)

        Return LockResult.Success
    End Function

    ''' <summary>
    ''' ロックされている物件を返す。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetLock物件() As IEnumerable(Of XElement)
        ' The result is a lazy query over _doc, evaluated when enumerated.
        Return _doc.XPathSelectElements("//物件[@LockID]")
    End Function

    ''' <summary>
    ''' Writes the current in-memory state, including edits callers made directly to returned
    ''' elements.
    ''' </summary>
    Public Sub Save()
        _doc.Save(_filePath)
    End Sub

    ''' <summary>
    ''' Values start at 1, so the default 0 is not a valid result.
    ''' </summary>
    Public Enum LockResult
        Success = 1
        Locked = 2
        NotLocked = 3
        NotFound = 4
    End Enum

End Class
