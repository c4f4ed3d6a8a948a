' Moves application-form data between entity objects and XML by reflection, matching element local
' names to same-named properties on entity types. Each entity type is found by putting a fixed
' namespace in front of its VB type name. Reading works on the existing entity tree in place.
' LoadEntity and ReadOtherXmlToEntity load stored or foreign form XML through SetXmlToEntity, then
' call VersionManager.ConvertEntity. ReadRCTXmlToEntity instead walks a define file whose
' attributes say where in the source each value lives. Saving fills a template XML rather than the
' entity's own shape, so the template decides what is written and loses its directive attributes
' on the way. CreateClone and CompareEntity run the same kind of property walk to give a working
' copy and a change check.
Imports System.Xml.XPath

Public Class EntityController

    ''' <summary>
    ''' Lookups build this prefix plus TypeName(obj). Type.GetType with no assembly name searches
    ''' only the calling assembly and the core library, so entity classes must sit directly in this
    ''' namespace here. When a lookup fails, each method below exits early: CreateClone returns
    ''' Nothing and CompareEntity returns False.
    ''' </summary>
    Private Const ENTITY_NAMESPACE As String = "JALMETRO.Entity."

    ''' <summary>
    ''' XMLデータをエンティティにロードする
    ''' </summary>
    ''' <param name="entity"></param>
    ''' <remarks></remarks>
    Public Sub LoadEntity(entity As Entity.申請書)
        ' New forms have no saved file yet. For an existing form whose file is missing, the entity
        ' is left as constructed and no error is raised.
        If Not entity.基本情報.新規フラグ Then
            'データファイルがある場合はデータファイルから読み込み
            If IO.File.Exists(AppSettings.GetDataFilePath(entity.物件ID, entity.申請書ID)) Then '存在する場合
                '既存データから読込
                Dim doc As XDocument = XDocument.Load(AppSettings.GetDataFilePath(entity.物件ID, entity.申請書ID))
                ' The root element must be named 申請書, and its children map onto the entity's
                ' top-level properties. VersionManager.ConvertEntity runs only after all stored
                ' values are in place.
                SetXmlToEntity(doc.Element("申請書"), entity)
                'バージョンアップ
                Call VersionManager.ConvertEntity(entity)
            End If
        End If
    End Sub

    ''' <summary>
    ''' 定義されたRoot下のElementに値を設定する
    ''' </summary>
    ''' <param name="rootElement">Root Element</param>
    ''' <param name="entity">エンティティ</param>
    ''' <remarks></remarks>
    Public Sub SetXmlToEntity(rootElement As XElement, entity As Object)
        'エンティティの型を定義
        Dim entityType As Type = Type.GetType(ENTITY_NAMESPACE & TypeName(entity))
        'エンティティの型が取得できない場合は処理しない
        If entityType Is Nothing Then Exit Sub

        'XMLから値を読み込み
        For Each element As XElement In rootElement.Elements()
            'エンティティのプロパティ取得
            Dim propertyName As String = element.Name.LocalName
            ' GetProperty matches names exactly and is case-sensitive. Elements without a matching
            ' property are ignored.
            Dim propertyInfo As Reflection.PropertyInfo = entityType.GetProperty(propertyName)
            'プロパティがない場合は処理しない
            If propertyInfo Is Nothing Then Continue For

            If propertyInfo.PropertyType Is GetType(String) Then '文字列
                Dim sValue As String = element.Value
                ' XML parsing turns line breaks into LF, so LF is turned back into the platform
                ' newline for multi-line text. For example, "A" LF "B" becomes "A" CRLF "B" on
                ' Windows.
                sValue = sValue.Replace(vbLf, Environment.NewLine)
                propertyInfo.SetValue(entity, sValue, Nothing)
            ElseIf propertyInfo.PropertyType Is GetType(Integer?) Then '整数
                Dim iValue As Integer? = Nothing
                ' Empty element text gives Nothing rather than zero, so a blank field stays blank.
                If Not String.IsNullOrEmpty(element.Value) Then iValue = CommonTools.ValInt(element.Value)
                propertyInfo.SetValue(entity, iValue, Nothing)
            ElseIf propertyInfo.PropertyType Is GetType(Decimal?) Then '小数
                Dim dValue As Decimal? = Nothing
                If Not String.IsNullOrEmpty(element.Value) Then dValue = CommonTools.ValDecimal(element.Value)
                propertyInfo.SetValue(entity, dValue, Nothing)
            ElseIf propertyInfo.PropertyType Is GetType(Boolean?) Then 'True/False
                Dim bValue As Boolean? = Nothing
                ' Only "1" and "0" are recognised. Any other text, including empty, leaves the
                ' property Nothing.
                Select Case element.Value
                    Case "1" : bValue = True
                    Case "0" : bValue = False
                End Select
                propertyInfo.SetValue(entity, bValue, Nothing)
            ElseIf propertyInfo.PropertyType Is GetType(Date?) Then '日付
                Dim dtValue As Date? = Nothing
                ' CommonTools.ValDate returns Date.MinValue for text it cannot read, and that case
                ' is stored as Nothing.
                If CommonTools.ValDate(element.Value) <> Date.MinValue Then dtValue = CommonTools.ValDate(element.Value)
                propertyInfo.SetValue(entity, dtValue, Nothing)
            Else
                Dim obj As Object = Nothing
                ' Other properties are not replaced: the current value is fetched and filled in
                ' place. A write-only property, or one holding Nothing, fails both TypeOf tests
                ' below (TypeOf Nothing Is Object is False) and is skipped. Nested entities must
                ' therefore already be constructed by their parent.
                If propertyInfo.CanRead Then obj = propertyInfo.GetValue(entity, Nothing)
                If TypeOf obj Is IList Then
                    'IListを実装したいたらレコード数分処理を実施
                    CType(obj, IList).Clear()
                    ' Clearing first makes the list match the XML, one item per child element.
                    Call SetXmlToListEntity(element, CType(obj, IList))
                ElseIf TypeOf obj Is Object Then
                    'エンティティ
                    Call SetXmlToEntity(element, obj)
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' 定義されたRoot下のElementにリストの値を設定する
    ''' </summary>
    ''' <param name="rootElement"></param>
    ''' <param name="list"></param>
    ''' <remarks></remarks>
    Private Sub SetXmlToListEntity(rootElement As XElement, list As IList)

        'XMLから値を読み込み
        If rootElement.Elements().Count = 0 Then Exit Sub '子要素がない場合

        ' VB's TypeName of a generic list reads like "List(Of X)". Stripping the wrapper leaves
        ' "X", which is then resolved in the entity namespace, so only single-argument lists of
        ' entity types resolve.
        Dim entityType As Type = Type.GetType(ENTITY_NAMESPACE & TypeName(list).Replace("List(Of ", "").Replace(")", ""))
        'エンティティが取得できない場合は処理しない
        If entityType Is Nothing Then Exit Sub

        For Each element As XElement In rootElement.Elements()
            ' Items need a public parameterless constructor. Each child element becomes one new
            ' item, filled recursively and added in document order.
            Dim newEntity As Object = entityType.GetConstructor(New Type() {}).Invoke(Nothing)
            Call SetXmlToEntity(element, newEntity)
            list.Add(newEntity)
        Next
    End Sub

    ''' <summary>
    ''' エンティティからのコピー（更新ありエンティティ）を作成する
    ''' </summary>
    ''' <param name="fromEntity">コピー元エンティティ</param>
    ''' <remarks></remarks>
    Public Function CreateClone(fromEntity As Object) As Object

        ' A type outside the entity namespace cannot be cloned and gives Nothing.
        Dim entityType As Type = Type.GetType(ENTITY_NAMESPACE & TypeName(fromEntity))

        If entityType Is Nothing Then Return Nothing

        ' The new instance's own constructor supplies the nested objects and lists that
        ' CloneEntity then fills.
        Dim toEntity As Object = entityType.GetConstructor(New Type() {}).Invoke(Nothing)

        Call CloneEntity(fromEntity, toEntity)

        Return toEntity

    End Function

    ''' <summary>
    ''' エンティティのクローンを作成する
    ''' </summary>
    ''' <param name="fromEntity">クローン元エンティティ</param>
    ''' <param name="toEntity">クローン先エンティティ</param>
    ''' <remarks></remarks>
    Private Sub CloneEntity(fromEntity As Object, toEntity As Object)

        Dim fromType As Type = Type.GetType(ENTITY_NAMESPACE & TypeName(fromEntity))
        If fromType Is Nothing Then Exit Sub

        If toEntity Is Nothing Then
            toEntity = fromType.GetConstructor(New Type() {}).Invoke(Nothing)
        End If

        Dim toType As Type = Type.GetType(ENTITY_NAMESPACE & TypeName(toEntity))
        'エンティティが取得できない場合は処理しない
        If toType Is Nothing Then Exit Sub

        ' Only properties that are both readable and writable are visited, so get-only members are
        ' not copied at all. Values are read from fromEntity through the target type's
        ' PropertyInfo, so both objects are expected to be of the same type.
        For Each toProperty As Reflection.PropertyInfo In toType.GetProperties().Where(Function(p) p.CanRead AndAlso p.CanWrite)

            Dim fromValue As Object = toProperty.GetValue(fromEntity, Nothing)

            If toProperty.PropertyType Is GetType(String) _
                OrElse toProperty.PropertyType Is GetType(Integer?) _
                OrElse toProperty.PropertyType Is GetType(Decimal?) _
                OrElse toProperty.PropertyType Is GetType(Date?) Then
                '文字列、整数、小数、日付
                toProperty.SetValue(toEntity, fromValue, Nothing)
            ElseIf toProperty.PropertyType Is GetType(Boolean?) OrElse toProperty.PropertyType Is GetType(Boolean) Then 'True/False
                ' Both Boolean and Boolean? are copied by assignment. Other types fall to the
                ' branch below.
                toProperty.SetValue(toEntity, fromValue, Nothing)
            Else
                If TypeOf fromValue Is IList Then
                    ' Each source item becomes a new instance copied recursively. It is added to
                    ' the list the target already holds, and nothing clears that list first.
                    Call CloneListTntity(toProperty.GetValue(toEntity, Nothing), fromValue)
                ElseIf TypeOf fromValue Is Object Then
                    ' A sub-entity is copied into the object the target already holds rather than
                    ' assigned, so source and clone do not share it.
                    Call CloneEntity(fromValue, toProperty.GetValue(toEntity, Nothing))
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' リストエンティティのクローンを作成する
    ''' </summary>
    ''' <param name="toList">クローン先エンティティ</param>
    ''' <param name="fromList">クローン元エンティティ</param>
    ''' <remarks></remarks>
    Private Sub CloneListTntity(toList As Object, fromList As IList)
        ' The item type comes from the source list's "List(Of X)" name, as in SetXmlToListEntity.
        Dim entityType As Type = Type.GetType(ENTITY_NAMESPACE & TypeName(fromList).Replace("List(Of ", "").Replace(")", ""))
        'エンティティが取得できない場合は処理しない
        If entityType Is Nothing Then Exit Sub

        For Each fromEntity As Object In fromList
            Dim toEntity As Object = entityType.GetConstructor(New Type() {}).Invoke(Nothing)
            Call CloneEntity(fromEntity, toEntity)
            CType(toList, IList).Add(toEntity)
        Next
    End Sub

    ''' <summary>
    ''' 保存するエンティティと元のエンティティを比較する
    ''' </summary>
    ''' <param name="fromEntity">保存するエンティティ</param>
    ''' <param name="toEntity">元のエンティティ</param>
    ''' <returns>True: 異なる項目あり</returns>
    ''' <remarks></remarks>
    Public Function CompareEntity(fromEntity As Object, toEntity As Object) As Boolean

        'エンティティの型を定義
        Dim fromType As Type = Type.GetType(ENTITY_NAMESPACE & TypeName(fromEntity))
        'エンティティの型が取得できない場合は処理しない
        If fromType Is Nothing Then Return False

        Dim toType As Type = Type.GetType(ENTITY_NAMESPACE & TypeName(toEntity))
        'エンティティの型が取得できない場合は処理しない
        If toType Is Nothing Then Return False

        ' Walks the readable properties of the second object's type and reads both objects with
        ' the same PropertyInfo. The first difference found returns True at once; True means the
        ' entity to be saved differs from the original.
        For Each toProperty As Reflection.PropertyInfo In toType.GetProperties().Where(Function(p) p.CanRead)

            'エンティティのプロパティを確認、保持してるのがリストの場合はリスト内も確認
            If toProperty.GetCustomAttributes(GetType(Entity.ExcludeInputCheckAttribute), False).Length > 0 Then Continue For

            ' Properties carrying Entity.ExcludeInputCheckAttribute were skipped just above and
            ' never count as changes.
            Dim fromValue As Object = toProperty.GetValue(fromEntity, Nothing)
            Dim toValue As Object = toProperty.GetValue(toEntity, Nothing)

            If toProperty.PropertyType Is GetType(String) _
                OrElse toProperty.PropertyType Is GetType(Integer?) _
                OrElse toProperty.PropertyType Is GetType(Integer) _
                OrElse toProperty.PropertyType Is GetType(Date?) _
                OrElse toProperty.PropertyType Is GetType(Date) Then
                '文字列、整数、日付
                If fromValue Is Nothing OrElse String.IsNullOrEmpty(fromValue.ToString()) Then fromValue = String.Empty
                ' Nothing and empty are both turned into String.Empty, so Nothing against ""
                ' counts as equal. Values are then compared by their ToString text.
                If toValue Is Nothing OrElse String.IsNullOrEmpty(toValue.ToString()) Then toValue = String.Empty
                ' A property named 番号 never reports a difference here, so renumbering alone is not
                ' treated as a change.
                If Not fromValue.ToString() = toValue.ToString() AndAlso Not toProperty.Name = "番号" Then
                    Return True
                End If
            ElseIf toProperty.PropertyType Is GetType(Decimal?) OrElse toProperty.PropertyType Is GetType(Decimal) Then
                '小数点
                If fromValue Is Nothing OrElse String.IsNullOrEmpty(fromValue.ToString()) Then fromValue = String.Empty
                If toValue Is Nothing OrElse String.IsNullOrEmpty(toValue.ToString()) Then toValue = String.Empty
                ' Decimal values on both sides go through CommonTools.ValDecimal and are compared
                ' after conversion rather than as text. Empty values are converted too.
                If Not CommonTools.ValDecimal(fromValue.ToString()) = CommonTools.ValDecimal(toValue.ToString()) Then
                    Return True
                End If
            ElseIf toProperty.PropertyType Is GetType(Boolean?) OrElse toProperty.PropertyType Is GetType(Boolean) Then
                'True/False
                If fromValue Is Nothing AndAlso Not toValue Is Nothing Then
                    ' For Booleans, set against unset is a change, both unset is equal, and two
                    ' set values are compared by text.
                    Return True
                ElseIf Not fromValue Is Nothing AndAlso toValue Is Nothing Then
                    Return True
                ElseIf Not fromValue Is Nothing AndAlso Not toValue Is Nothing _
                    AndAlso Not fromValue.ToString() = toValue.ToString() Then
                    Return True
                End If
            Else
                If TypeOf fromValue Is IList Then
                    Dim fromCount As Integer = 0
                    For Each item As Object In CType(fromValue, IList)
                        ' Only items that implement IIndexable and are not IsEmpty are counted.
                        ' Other items never count. Example: a source list of three items, one of
                        ' them empty, against two non-empty items gives counts 2 and 2.
                        If TypeOf item Is Entity.IIndexable AndAlso Not CType(item, Entity.IIndexable).IsEmpty Then fromCount += 1
                    Next

                    Dim toCount As Integer = 0
                    For Each item As Object In CType(toValue, IList)
                        If TypeOf item Is Entity.IIndexable AndAlso Not CType(item, Entity.IIndexable).IsEmpty Then toCount += 1
                    Next

                    ' Different counts of filled items mean a change, whatever the items hold.
                    If fromCount <> toCount Then Return True

                    If fromCount > 0 AndAlso toCount > 0 Then
                        ' With equal counts, items are compared by position up to the shorter
                        ' list's length, empty items included, each through a recursive
                        ' CompareEntity.
                        For index As Integer = 0 To Math.Min(CType(toValue, IList).Count - 1, CType(fromValue, IList).Count - 1)
                            If CompareEntity(CType(fromValue, IList).Item(index), CType(toValue, IList).Item(index)) Then
                                Return True
                            End If
                        Next
                    End If
                ElseIf TypeOf fromValue Is Object Then
                    ' A nested entity is compared recursively against the same property of the
                    ' original.
                    If CompareEntity(fromValue, toProperty.GetValue(toEntity, Nothing)) Then
                        Return True
                    End If
                End If
            End If
        Next
        Return False
    End Function

    Public Sub SaveEntityToXml(ByVal entity As Entity.申請書, ByVal filePath As String, ByVal messageCaption As String, isSave As Boolean, initialEntity As Entity.申請書)
        ' The template file is chosen by 申請書種別, so that value must be set before saving. The
        ' template, not the entity, decides which elements end up in the file.
        Dim defineFilePath As String = AppSettings.GetTemplateFilePath(entity.基本情報.申請書種別.Value)

        '申請書定義ファイルのチェック
        If Not IO.File.Exists(defineFilePath) Then
            ' When the template is missing, an error is shown and nothing is written.
            MessageBox.Show(String.Format("{0}が存在しません。", "申請書定義ファイル"), messageCaption, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim doc As XDocument = XDocument.Load(defineFilePath)

        'XMLへ値を設定
        SetEntityToXml(doc.Element("申請書"), entity, isSave, initialEntity)

        '書き込み
        CommonTools.RemoveHiddenAttribute(filePath)
        ' The hidden attribute is cleared first because creating a file over a hidden one is
        ' refused. Then the filled template is written to filePath.
        doc.Save(filePath)
    End Sub

    ''' <summary>
    ''' エンティティの値をXMLへ設定する
    ''' </summary>
    ''' <param name="rootElement">Root Element</param>
    ''' <param name="entity">エンティティ</param>
    ''' <remarks></remarks>
    Private Sub SetEntityToXml(rootElement As XElement, entity As Object, isSave As Boolean, initialEntity As Entity.申請書)
        'エンティティの型を定義
        Dim entityType As Type = Type.GetType(ENTITY_NAMESPACE & TypeName(entity))
        'エンティティの型が取得できない場合は処理しない
        If entityType Is Nothing Then Exit Sub

        ' Walks the template's elements and looks each name up as a property of the entity. An
        ' element with no property keeps its template text. After each element is handled, all its
        ' attributes (and finally the root's) are stripped, so the saved file carries no Format or
        ' DataType directives; those attributes must be read before the strip.
        For Each element As XElement In rootElement.Elements()
            Dim propertyName As String = element.Name.LocalName
            Dim propertyInfo As Reflection.PropertyInfo = entityType.GetProperty(propertyName)
            'プロパティがない場合は値を設定しない
            If Not propertyInfo Is Nothing AndAlso propertyInfo.CanRead Then
                ' A property holding Nothing, including a nullable with no value (which boxes to
                ' Nothing), matches none of the branches below. In that case the element keeps the
                ' template's text.
                Dim value As Object = propertyInfo.GetValue(entity, Nothing)

                If TypeOf value Is String Then '文字列
                    element.Value = value.ToString()
                ElseIf TypeOf value Is Integer Then '整数
                    element.Value = value.ToString()
                ElseIf TypeOf value Is Double Then '小数（浮動小数点）
                    element.Value = value.ToString()
                ElseIf TypeOf value Is Decimal Then '小数（固定小数）
                    element.Value = value.ToString()
                ElseIf TypeOf value Is Boolean Then 'True/False
                    ' Booleans are written as "1"/"0", the form SetXmlToEntity reads back.
                    element.Value = If(CBool(value), "1", "0")
                ElseIf TypeOf value Is Date Then '日付
                    Dim format As String = GetAttributeValue(element, "Format")
                    ' A Format attribute on the template element chooses the date pattern. Without
                    ' one, yyyyMMdd is used.
                    element.Value = CDate(value).ToString(If(format <> String.Empty, format, "yyyyMMdd"))
                ElseIf TypeOf value Is Integer? Then '整数（NULL許容）
                    Dim iValue As Integer? = value
                    If iValue.HasValue Then element.Value = iValue.ToString()
                ElseIf TypeOf value Is Double? Then '小数（浮動小数点、NULL許容）
                    Dim dbValue As Double? = value
                    If dbValue.HasValue Then element.Value = dbValue.ToString()
                ElseIf TypeOf value Is Decimal? Then '小数（固定小数、NULL許容）
                    Dim dcValue As Decimal? = value
                    If dcValue.HasValue Then element.Value = dcValue.ToString()
                ElseIf TypeOf value Is Boolean? Then 'True/False（NULL許容）
                    Dim bValue As Boolean? = value
                    If bValue.HasValue Then element.Value = If(bValue.HasValue, "1", "0")
                ElseIf TypeOf value Is Date? Then '日付（NULL許容）
                    Dim dtValue As Date? = value
                    If dtValue.HasValue Then
                        Dim format As String = GetAttributeValue(element, "Format")
                        element.Value = CDate(value).ToString(If(format <> String.Empty, format, "yyyyMMdd"))
                    End If
                ElseIf TypeOf value Is IList Then 'コレクション
                    'XML定義のAttributeにDataType="List"が設定されていた場合の表示
                    If GetAttributeValue(element, "DataType") = "List" Then
                        ' A list is written only when its template element has DataType="List".
                        ' Otherwise the template text stays as it is.
                        SetListEntityToXml(element, value, isSave, initialEntity)
                    End If
                ElseIf TypeOf value Is Object Then 'その他オブジェクト（主にレコードエンティティ）
                    ' A nested entity recurses with this element as its root, passing isSave and
                    ' initialEntity down unchanged.
                    SetEntityToXml(element, value, isSave, initialEntity)
                End If
            End If
            '属性を削除
            element.RemoveAttributes()
        Next
        '属性を削除(Root)
        rootElement.RemoveAttributes()
    End Sub

    ''' <summary>
    ''' エンティティの値（コレクション）値をXMLへ設定する
    ''' </summary>
    ''' <param name="rootElement">Root Element</param>
    ''' <param name="list">エンティティ</param>
    ''' <remarks></remarks>
    Private Sub SetListEntityToXml(rootElement As XElement, list As IList, isSave As Boolean, initialEntity As Entity.申請書)
        'Listの件数制御はRootの子要素に1つだけテンプレートの中身含めて書いたElementを設定することで行う
        'そのElementをテンプレートとして、全てのRecord Elementを作成する
        If rootElement.Elements().Count <> 1 Then Exit Sub

        '子要素を作成する場合、子要素にRootの属性を持たせたくないので、先頭の子要素のみテンプレートとみなしてあとは削除する
        Dim template As XElement

        ' The method has already returned unless the element had exactly one child, leaving such a
        ' template unchanged. An empty list then removes that child and the element's attributes,
        ' leaving an empty element.
        If list.Count = 0 Then
            rootElement.RemoveAll()
            Exit Sub
        End If

        template = rootElement.Elements().First()
        '設定されているListの件数分処理を行う
        For Each value As Object In list
            ' The constructor deep-copies the template, text and attributes included. Each copy is
            ' appended after the template and filled, and its attributes are stripped by
            ' SetEntityToXml.
            Dim element As XElement = New XElement(template)
            rootElement.Add(element)
            SetEntityToXml(element, value, isSave, initialEntity)
        Next
        ' The template is removed last. A list of three items therefore leaves exactly three
        ' elements, in list order.
        template.Remove()
    End Sub


    ''' <summary>
    ''' その他のXMLを読み込んでエンティティに設定する
    ''' </summary>
    ''' <param name="xmlFilePath"></param>
    ''' <param name="entity"></param>
    ''' <remarks></remarks>

    Public Sub ReadOtherXmlToEntity(xmlFilePath As String, entity As Entity.申請書, Optional ByVal read申請日 As Boolean = False, Optional ByVal read建築物の名称 As Boolean = False, Optional ByVal read委任状 As Boolean = False)
        ' Loads the file and hands the root element to the overload below.
        Dim doc As XElement = System.Xml.Linq.XElement.Load(xmlFilePath)
        Call ReadOtherXmlToEntity(doc, entity, read申請日, read建築物の名称, read委任状)
    End Sub
    Public Sub ReadOtherXmlToEntity(doc As XElement, entity As Entity.申請書, Optional ByVal read申請日 As Boolean = False, Optional ByVal read建築物の名称 As Boolean = False, Optional ByVal read委任状 As Boolean = False)
        ' 判定区分, 申請書種別 and バージョン are read first because the source's 基本情報 is removed just below.
        ' The target's own 基本情報 is therefore never overwritten.
        Dim 判定区分 As Integer = GlobalConst.Get判定区分(doc.Elements("基本情報").Elements("判定区分").Value)
        Dim 申請書種別 As Integer = CommonTools.ValInt(doc.Elements("基本情報").Elements("申請書種別").Value)
        Dim バージョン As String = doc.Elements("基本情報").Elements("バージョン").Value

        '基本情報以下のるら除外。正しくドキュメント参照ない型IDの取込をするため、確認済申請書同士の取込では取り込まないように変更
        doc.XPathSelectElements("基本情報").Remove()
        ' Removals act on the passed XElement itself, so a caller of this overload gets its tree
        ' back pruned. 申請日, 建築物の名称 and 委任状 are imported only when their flag is True.
        If read申請日 = False Then
            doc.XPathSelectElements("計画書/第一面/申請日").Remove()
        End If
        If read建築物の名称 = False Then
            doc.XPathSelectElements("計画書/第二面/備考/建築物の名称").Remove()
        End If
        If read委任状 = False Then
            doc.XPathSelectElements("委任状").Remove()
        End If

        '取り込み先の判定区分に合わせて、判定区分と異なる時を除外
        '建築確認　Remove
        If 判定区分 = GlobalConst.判定区分.通常 OrElse entity.判定区分 = GlobalConst.判定区分.通常 Then
            ' The 計画通知 section is dropped when either the source or the target uses 通常.
            doc.XPathSelectElements("計画書/第一面/計画通知").Remove()
        End If

        '申請書種別に合わせて、申請書種別と異なる時を除外
        '一般　Remove
        If 申請書種別 = GlobalConst.申請書種別.計画書 OrElse entity.申請書種別 = GlobalConst.申請書種別.計画書 Then
            ' When either side is a 計画書, both change-related sections are dropped.
            doc.XPathSelectElements("計画書/第一面/計画変更_変更計画書").Remove()
            doc.XPathSelectElements("計画書/第一面/計画変更_軽微変更該当証明申請書").Remove()
        End If
        '確認済証　Remove
        If 申請書種別 = GlobalConst.申請書種別.軽微変更該当証明申請書 OrElse entity.申請書種別 = GlobalConst.申請書種別.軽微変更該当証明申請書 Then
            ' When either side is 軽微変更該当証明申請書, 第六面 and 第七面 are dropped.
            doc.XPathSelectElements("計画書/第六面").Remove()
            doc.XPathSelectElements("計画書/第七面").Remove()
        End If

        ' Whatever survives pruning is mapped onto the entity by element name.
        Call SetXmlToEntity(doc, entity)

        If TypeOf (entity) Is Entity.申請書_計画書 Then
            Dim 計画書 = CType(entity, Entity.申請書_計画書).計画書
            '軽微変更該当に変更計画書ある時軽微変更該当に変更計画書項目移す
            If 申請書種別 = GlobalConst.申請書種別.変更計画書 AndAlso entity.申請書種別 = GlobalConst.申請書種別.軽微変更該当証明申請書 Then
                ' Here neither side is 計画書, so the 変更計画書 section was kept and already loaded into
                ' 計画変更_変更計画書. Its fields are copied into the 軽微変更 section, with 計画変更の概要 feeding
                ' 軽微な変更の概要. The loaded 変更計画書 object is then replaced by a new empty one.
                Dim 変更計画書要素 = doc.XPathSelectElement("計画書/第一面/計画変更_変更計画書")
                With 計画書.第一面.計画変更_軽微変更該当証明申請書
                    .適合判定通知書番号 = 変更計画書要素.Elements("適合判定通知書番号").Value
                    .適合判定通知書交付年月日 = CommonTools.ValDateNullable(変更計画書要素.Elements("適合判定通知書交付年月日").Value)
                    .適合判定通知書交付者_機関名 = 変更計画書要素.Elements("適合判定通知書交付者_機関名").Value
                    .適合判定通知書交付者_代表者名 = 変更計画書要素.Elements("適合判定通知書交付者_代表者名").Value
                    ' VB's Value on an empty element sequence gives Nothing, and ?. keeps it
                    ' Nothing instead of calling Replace.
                    .軽微な変更の概要 = 変更計画書要素.Elements("計画変更の概要").Value?.Replace(vbLf, Environment.NewLine)
                End With
                計画書.第一面.計画変更_変更計画書 = New Entity.計画変更_変更計画書
            End If
            '変更計画書に軽微変更該当のデータ置き換え
            If 申請書種別 = GlobalConst.申請書種別.軽微変更該当証明申請書 AndAlso entity.申請書種別 = GlobalConst.申請書種別.変更計画書 Then
                ' This mirrors the copy above in the other direction, with 軽微な変更の概要 feeding
                ' 計画変更の概要, and then empties the 軽微変更 section.
                Dim 軽微変更 = doc.XPathSelectElement("計画書/第一面/計画変更_軽微変更該当証明申請書")
                With 計画書.第一面.計画変更_変更計画書
                    .適合判定通知書番号 = 軽微変更.Elements("適合判定通知書番号").Value
                    .適合判定通知書交付年月日 = CommonTools.ValDateNullable(軽微変更.Elements("適合判定通知書交付年月日").Value)
                    .適合判定通知書交付者_機関名 = 軽微変更.Elements("適合判定通知書交付者_機関名").Value
                    .適合判定通知書交付者_代表者名 = 軽微変更.Elements("適合判定通知書交付者_代表者名").Value
                    .計画変更の概要 = 軽微変更.Elements("軽微な変更の概要").Value?.Replace(vbLf, Environment.NewLine)
                End With
                計画書.第一面.計画変更_軽微変更該当証明申請書 = New Entity.計画変更_軽微変更該当証明申請書
            End If

            '判定対象外からの取込の時、委任状以外の代理者住所を削除
            If 判定区分 = GlobalConst.判定区分.通常 Then
                ' This applies only when importing from 通常 into a 計画通知 form that is not
                ' 軽微変更該当証明申請書. In that case the main applicant's address and every other
                ' applicant's address are blanked.
                If entity.判定区分 = GlobalConst.判定区分.計画通知 Then
                    If entity.申請書種別 <> GlobalConst.申請書種別.軽微変更該当証明申請書 Then
                        With 計画書.第一面
                            .申請者.住所 = String.Empty
                            For Each 申請者 In .その他の申請者
                                申請者.住所 = String.Empty
                            Next
                        End With
                    End If
                End If
            End If

        End If

        ' Conversion uses the source's version, read before 基本情報 was removed, rather than the
        ' entity's own.
        Call VersionManager.ConvertEntity(entity, バージョン)

    End Sub

    ''' <summary>
    ''' RCTのXMLを読み込んでエンティティに設定する
    ''' </summary>
    ''' <param name="xmlFilePath"></param>
    ''' <param name="entity"></param>
    ''' <remarks></remarks>
    Public Sub ReadRCTXmlToEntity(xmlFilePath As String, entity As Entity.申請書)
        ' Loads the file and hands the root element to the overload below.
        Dim doc As XElement = System.Xml.Linq.XElement.Load(xmlFilePath)
        Call ReadRCTXmlToEntity(doc, entity)
    End Sub
    Public Sub ReadRCTXmlToEntity(doc As XElement, entity As Entity.申請書)
        ' The import mapping comes from a fixed define file in the template folder. Its element
        ' tree mirrors the entity, and its attributes say where in the source each value is read.
        Dim defineFilePath As String = IO.Path.Combine(AppSettings.GetTemplatePath(), "計画書_確認申請書(建築物)取込.xml")
        '申請書定義ファイルのチェック
        If Not IO.File.Exists(defineFilePath) Then
            ' When the define file is missing, an error is shown and the entity is left untouched.
            MessageBox.Show(String.Format("{0}が存在しません。", "申請書定義ファイル"), "申請書読込", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim template As XElement = System.Xml.Linq.XElement.Load(defineFilePath)

        Call ReadXmlWithDefine(entity, doc, template)

        If TypeOf (entity) Is Entity.申請書_計画書 Then
            Dim 計画書 = CType(entity, Entity.申請書_計画書).計画書
            '2面   その他の設計者/その他の構造設計者等　取り込み
            For Each s In doc.XPathSelectElements("確認申請書_建築物/第二面/その他の設計者/設計者")
                Dim その他_設計者 = 計画書.第二面.その他の設計者.Find(Function(n) n.番号.Value.ToString = s.Elements("番号").Value)
                If Not その他_設計者 Is Nothing Then
                    その他_設計者.資格_登録先 = s.Elements("資格_建設業許可").Value
                    その他_設計者.建築士事務所名_登録先 = s.Elements("建築士事務所名_建設業許可").Value
                    その他_設計者.作成した設計図書 = s.Elements("作成又は確認した設計図書").Value
                End If
            Next

            ' 申請に係る建築物の数が1の時に工事種別選択処理
            If Convert.ToBoolean(doc.XPathEvaluate("確認申請書_建築物/第三面/建築物の数/申請に係る建築物の数/.='1'")) Then

                ' 工事種別 is taken from the first 建築物別概要 only when the building count text is "1".
                ' Checks run in the order 新築, 増築, 改築, giving "1", "2" or "3". When none is set,
                ' the current value is kept.
                Dim element_工事種別 = doc.XPathSelectElement("確認申請書_建築物/第四面/建築物別概要[1]/工事種別")
                If Not element_工事種別 Is Nothing Then
                    ' 新築チェックあり
                    If element_工事種別.Elements("新築").Value = "1" Then
                        計画書.第三面.工事種別 = "1"
                        ' 増築チェックあり
                    ElseIf element_工事種別.Elements("増築").Value = "1" Then
                        計画書.第三面.工事種別 = "2"
                        ' 改築チェックあり
                    ElseIf element_工事種別.Elements("改築").Value = "1" Then
                        計画書.第三面.工事種別 = "3"
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Walks the define template, not the source. Each define element names an entity property, and
    ''' its IF, XPath, Type and XPath1 attributes are evaluated against the source root.
    ''' </summary>
    Private Sub ReadXmlWithDefine(entity As Object, rootElement As XElement, templateElement As XElement)
        '受入用XML定義ファイルに設定されているもの全部のプロパティを読込む
        Dim entityType As Type = Type.GetType(ENTITY_NAMESPACE & TypeName(entity))
        'エンティティの型が取得できない場合は処理しない
        If entityType Is Nothing Then Exit Sub

        '定義に基づいて値を設定
        For Each element As XElement In templateElement.Elements()
            Dim propertyName As String = element.Name.LocalName
            Dim propertyInfo As Reflection.PropertyInfo = entityType.GetProperty(propertyName)
            'プロパティがない場合は処理しない
            If propertyInfo Is Nothing OrElse Not propertyInfo.CanRead Then Continue For
            ' The current value is read before any assignment and is used after the scalar
            ' handling to descend into lists and nested entities.
            Dim value As Object = propertyInfo.GetValue(entity, Nothing)

            '条件がある場合は条件を満たす場合のみ値を設定する
            Dim condition As String = GetAttributeValue(element, "IF")
            If Not String.IsNullOrEmpty(condition) Then
                ' An IF expression that evaluates to false skips the element entirely, including
                ' its list or nested children.
                If Not Convert.ToBoolean(rootElement.XPathEvaluate(condition)) Then
                    '条件を満たさない場合は処理を行わない
                    Continue For
                End If
            End If


            Dim sourceXPath As String = GetAttributeValue(element, "XPath")
            If Not String.IsNullOrEmpty(sourceXPath) Then
                Dim sourceElement As XElement = rootElement.XPathSelectElement(sourceXPath)
                ' XPathSelectElement takes the first match. A value is set only when that node
                ' exists, has non-empty text and no child elements. Absent or blank source values
                ' therefore leave the property unchanged, unlike SetXmlToEntity, which writes
                ' Nothing.
                If Not sourceElement Is Nothing AndAlso Not String.IsNullOrEmpty(sourceElement.Value) AndAlso Not sourceElement.HasElements Then '値が存在する時処理を行う

                    If propertyInfo.PropertyType Is GetType(String) Then '文字列
                        Dim sValue As String

                        Select Case GetAttributeValue(element, "Type")
                            'タイトルががある場合はマージする
                            Case "Merge"
                                ' Merge appends a full-width space and the text at XPath1. When
                                ' that element is absent, CStr(Nothing) gives "", so "A" becomes
                                ' "A" followed by the space.
                                sValue = sourceElement.Value & "　" & CStr(rootElement.XPathSelectElement(GetAttributeValue(element, "XPath1"))?.Value)
                            Case Else
                                sValue = sourceElement.Value
                        End Select

                        sValue = sValue.Replace(vbLf, Environment.NewLine)
                        propertyInfo.SetValue(entity, sValue, Nothing)
                    ElseIf propertyInfo.PropertyType Is GetType(Integer?) Then '整数
                        ' The text is known to be non-empty here, so ValInt's result is stored
                        ' without the empty-text check SetXmlToEntity makes.
                        Dim iValue As Integer? = CommonTools.ValInt(sourceElement.Value)
                        propertyInfo.SetValue(entity, iValue, Nothing)
                    ElseIf propertyInfo.PropertyType Is GetType(Decimal?) Then '小数
                        Dim dValue As Decimal? = CommonTools.ValDecimal(sourceElement.Value)
                        propertyInfo.SetValue(entity, dValue, Nothing)
                    ElseIf propertyInfo.PropertyType Is GetType(Boolean?) Then 'True/False
                        Dim bValue As Boolean?
                        Select Case sourceElement.Value
                            Case "1" : bValue = True
                            Case "0" : bValue = False
                            ' Text other than "1" or "0" clears the property to Nothing.
                            Case Else : bValue = Nothing
                        End Select
                        propertyInfo.SetValue(entity, bValue, Nothing)
                    ElseIf propertyInfo.PropertyType Is GetType(Date?) Then '日付
                        Dim dtValue As Date?

                        ' As in SetXmlToEntity, Date.MinValue from ValDate means the text could
                        ' not be read and becomes Nothing.
                        If CommonTools.ValDate(sourceElement.Value) <> Date.MinValue Then
                            dtValue = CommonTools.ValDate(sourceElement.Value)
                        Else
                            dtValue = Nothing
                        End If

                        propertyInfo.SetValue(entity, dtValue, Nothing)
                    End If
                End If
            End If

            '子要素のある場合はその下のタグから値を取得する
            If TypeOf value Is IList Then 'レコード
                'IListを実装したいたらレコード数分処理を実施
                CType(value, IList).Clear()
                ' The list is cleared and rebuilt from the source nodes selected by this define
                ' element's XPath.
                Call TypeListToEntityWithDefine(rootElement, CType(value, IList), element)
            ElseIf TypeOf value Is Object Then 'その他オブジェクト（主にレコードエンティティ）
                ' Recursion keeps the same source root. XPaths anywhere in the define file are
                ' therefore read from the source root, not relative to a parent element.
                Call ReadXmlWithDefine(value, rootElement, element)
            End If
        Next
    End Sub

    ''' <summary>
    ''' 定義されたRoot下のElementにリストの値を設定する
    ''' </summary>
    ''' <param name="rootElement"></param>
    ''' <param name="list"></param>
    ''' <remarks></remarks>
    Private Sub TypeListToEntityWithDefine(rootElement As XElement, list As IList, tempElement As XElement)

        'XMLから値を読み込み
        If rootElement.Elements().Count = 0 Then Exit Sub '子要素がない場合

        ' The method has already returned if the source root has no children at all. The item type
        ' comes from the list's "List(Of X)" name.
        Dim entityType As Type = Type.GetType(ENTITY_NAMESPACE & TypeName(list).Replace("List(Of ", "").Replace(")", ""))
        'エンティティが取得できない場合は処理しない
        If entityType Is Nothing Then Exit Sub

        Dim pathAttribute As XAttribute = tempElement.Attribute("XPath")
        ' A define element for a list must carry an XPath attribute. Without one, the list stays
        ' empty after the clear in ReadXmlWithDefine.
        If pathAttribute Is Nothing OrElse String.IsNullOrEmpty(pathAttribute.Value) Then Exit Sub
        If rootElement.XPathSelectElements(pathAttribute.Value) Is Nothing Then Exit Sub
        Dim lintIndex As Integer = 1
        ' Each matched node becomes one item, filled by SetXmlToEntity. The node's child element
        ' names must therefore match the item's property names; the define element's children are
        ' not used here.
        For Each element As XElement In rootElement.XPathSelectElements(pathAttribute.Value)
            If Not String.IsNullOrEmpty(GetAttributeValue(tempElement, "StartIndex")) Then
                lintIndex += 1
                ' StartIndex skips leading matches. The counter starts at 1 and is raised before
                ' the test, so StartIndex 3 skips the first two matches (counter 2 and 3) and
                ' keeps the third onward.
                If CommonTools.ValInt(GetAttributeValue(tempElement, "StartIndex")) >= lintIndex Then Continue For
            End If
            Dim newEntity As Object = entityType.GetConstructor(New Type() {}).Invoke(Nothing)
            SetXmlToEntity(element, newEntity)
            list.Add(newEntity)
        Next
    End Sub

    ''' <summary>
    ''' Returns String.Empty for a null element or a missing attribute, so callers test for empty
    ''' text and never receive Nothing.
    ''' </summary>
    Private Function GetAttributeValue(element As XElement, attributeName As String) As String

        If element Is Nothing Then Return String.Empty

        Dim attribute As XAttribute = element.Attribute(attributeName)
        If Not attribute Is Nothing Then
            Return attribute.Value
        Else
            Return String.Empty
        End If
    End Function

End Class
