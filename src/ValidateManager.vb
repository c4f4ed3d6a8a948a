' Checks an application XML document against a template XML definition file chosen from the
' application's 申請書種別, and collects Japanese error messages in one StringBuilder. Each data
' element is paired with the template element at the same name path through the nested
' ValidateElement class, whose properties read that template element's attributes as rules.
' Validate can first prune non-output elements, then CheckElementValue walks the tree recursively.
' It runs format checks on every defined element, and required checks only where ShouldValidate,
' the event type and ShouldRequiredCheck allow. The shared checkBothFlag is set while deciding
' whether to validate an element and changes the later required, group and recursion steps for
' that same element, so those calls must stay in that order.
Imports System.Xml.XPath

Public Class ValidateManager
    ''' <summary>
    ''' The event type decides which required checks run: Print runs only items marked
    ''' FunctionRequired="Print", and CreateDocument also prunes the tree and lets the Output
    ''' attribute decide in ShouldValidate.
    ''' </summary>
    Public Enum EventType
        Normal
        Print
        CreateDocument
    End Enum
#Region "プロパティー"
    ''' <summary>
    ''' Holds every non-empty message for the life of this instance; it is never cleared, so a
    ''' second Validate call returns the earlier messages too.
    ''' </summary>
    Private _messages As New Text.StringBuilder
    Private _eventType As EventType
    ''' <summary>
    ''' Only read when building item names, where its 判定区分 and 申請書種別 pick the wording substituted
    ''' for 申請者.
    ''' </summary>
    Private _baseInfo As Entity.申請書_基本情報
    ''' <summary>
    ''' バリデートに使用する定義ファイル
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property Define As XDocument
    ''' <summary>
    ''' Set by ShouldValidate when a RequiredItem target holds the BothValue, and reset before each
    ''' child in CheckElementValue; while it is set, required and group checks report a value that
    ''' is present, and the element's children are not visited.
    ''' </summary>
    Private checkBothFlag As Boolean = False
#End Region

    ''' <summary>
    ''' Pairs one data element with the template element at the same slash-joined name path; each
    ''' rule property except InputTrigger reads an attribute of that template element on every
    ''' access and yields String.Empty when the attribute or the template element is missing.
    ''' </summary>
    Private Class ValidateElement

#Region " Public 属性 "
        ''' <summary>
        ''' エクセル出力するかどうか
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property Output As String
            Get
                ' Compared with Boolean.TrueString and Boolean.FalseString, so only the exact
                ' texts "True" and "False" count; any other value leaves the element undecided.
                Return GetAttributeValue(Define, "Output")
            End Get
        End Property
        ''' <summary>
        ''' データタイプ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property DataType As String
            Get
                Return GetAttributeValue(Define, "DataType")
            End Get
        End Property
        ''' <summary>
        ''' 最大バイト数
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property MaxByte As String
            Get
                Return GetAttributeValue(Define, "MaxBytes")
            End Get
        End Property
        ''' <summary>
        ''' 1行の最大文字数
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property LineLength As String
            Get
                Return GetAttributeValue(Define, "LineLength")
            End Get
        End Property
        ''' <summary>
        ''' 行数のチェック
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property RowLength As String
            Get
                Return GetAttributeValue(Define, "RowLength")
            End Get
        End Property
        ''' <summary>
        ''' 日付書式指定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property FormatAtt As String
            Get
                Return GetAttributeValue(Define, "Format")
            End Get
        End Property
        ''' <summary>
        ''' 桁数指定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property Digit As String
            Get
                Return GetAttributeValue(Define, "Digit")
            End Get
        End Property
        ''' <summary>
        ''' 文字列パターンチェック
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property RegexType As String
            Get
                Return GetAttributeValue(Define, "RegexType")
            End Get
        End Property
        ''' <summary>
        ''' 必須チェック有無
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property Required As String
            Get
                Return GetAttributeValue(Define, "Required")
            End Get
        End Property
        ''' <summary>
        ''' リストタイプのチェック方法
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property RequiredType As String
            Get
                Return GetAttributeValue(Define, "RequiredType")
            End Get
        End Property
        ''' <summary>
        ''' 子要素の値がキー、親の値を比較する値
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property RequiredItem As String
            Get
                Return GetAttributeValue(Define, "RequiredItem")
            End Get
        End Property
        ''' <summary>
        ''' Parts split on '^' line up by position with RequiredItem parts; each part is a comma
        ''' list of accepted values or one of the special forms handled in ShouldValidate.
        ''' </summary>
        ReadOnly Property RequiredValue As String
            Get
                Return GetAttributeValue(Define, "RequiredValue")
            End Get
        End Property
        ''' <summary>
        ''' 双方のパターンで入力する場合，RequiredItemの値
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property BothValue As String
            Get
                Return GetAttributeValue(Define, "BothValue")
            End Get
        End Property
        ''' <summary>
        ''' Only "Check" has a meaning in ShouldValidate, where it requires a ticked or filled
        ''' descendant of the target item.
        ''' </summary>
        ReadOnly Property RequiredItemType As String
            Get
                Return GetAttributeValue(Define, "RequiredItemType")
            End Get
        End Property
        ''' <summary>
        ''' "Brother" searches under the element's parent, "GrandBrother" under its grandparent, and
        ''' anything else searches the whole document.
        ''' </summary>
        ReadOnly Property RequiredItemPath As String
            Get
                Return GetAttributeValue(Define, "RequiredItemPath")
            End Get
        End Property
        ''' <summary>
        ''' Limits the RequiredType="Check" scan in ValidateRequire to descendants with this local
        ''' name, and is appended to the message address.
        ''' </summary>
        ReadOnly Property RequiredTarget As String
            Get
                Return GetAttributeValue(Define, "RequiredTarget")
            End Get
        End Property
        ''' <summary>
        ''' 入力グループ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property InputGroup As String
            Get
                Return GetAttributeValue(Define, "InputGroup")
            End Get
        End Property
        ''' <summary>
        ''' A non-empty value removes the item from the FullCheck entry test, and "False" keeps a
        ''' filled item from making its group required.
        ''' </summary>
        Public ReadOnly Property Check As String
            Get
                Return GetAttributeValue(Define, "Check")
            End Get
        End Property
        ''' <summary>
        ''' Empty, "Print" or "Output"; CheckElementValue matches it against the event type before
        ''' any required check runs.
        ''' </summary>
        ReadOnly Property FunctionRequired As String
            Get
                Return GetAttributeValue(Define, "FunctionRequired")
            End Get
        End Property
        ''' <summary>
        ''' チェックグループ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property CheckGroup As String
            Get
                Return GetAttributeValue(Define, "CheckGroup")
            End Get
        End Property
        ''' <summary>
        ''' Only the group member whose value is "True" reports an empty CheckGroup, so the message
        ''' appears once per group.
        ''' </summary>
        ReadOnly Property GroupMaster As String
            Get
                Return GetAttributeValue(Define, "GroupMaster")
            End Get
        End Property
        ''' <summary>
        ''' Local name of a child of the parent element; when that child's value equals
        ''' ExceptionValue, ShouldRequiredCheck enables the required check outright.
        ''' </summary>
        ReadOnly Property ExceptionItem As String
            Get
                Return GetAttributeValue(Define, "ExceptionItem")
            End Get
        End Property
        ReadOnly Property ExceptionValue As String
            Get
                Return GetAttributeValue(Define, "ExceptionValue")
            End Get
        End Property
        ''' <summary>
        ''' リストタイプによる動的要素検査用
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Property InputTrigger As String
            Get
                ' The attribute is read lazily; once the setter stores a non-empty value it wins
                ' over the attribute, and storing an empty value makes the next read fall back to
                ' the attribute again.
                If String.IsNullOrEmpty(_inputTrigger) Then
                    _inputTrigger = GetAttributeValue(Define, "InputTrigger")
                End If
                Return _inputTrigger
            End Get
            Set(value As String)
                _inputTrigger = value
            End Set
        End Property
        Private _inputTrigger As String = String.Empty
        ReadOnly Property TriggerKey As String
            Get
                ' ShouldRequiredCheck compares the first element with this name anywhere in the
                ' document against TriggerValue, and forces InputTrigger to "Enable" when they
                ' differ.
                Return GetAttributeValue(Define, "TriggerKey")
            End Get
        End Property
        ReadOnly Property TriggerValue As String
            Get
                Return GetAttributeValue(Define, "TriggerValue")
            End Get
        End Property
        ReadOnly Property FullCheck As String
            Get
                ' "False" excludes the matching item from the FullCheck entry scan in
                ' ShouldValidate.
                Return GetAttributeValue(Define, "FullCheck")
            End Get
        End Property
        ReadOnly Property LeastOneMatch As String
            Get
                ' '^'-separated element names; ShouldValidate returns True only when one of them,
                ' found anywhere in the document, has exactly LeastOneMatchValue.
                Return GetAttributeValue(Define, "LeastOneMatch")
            End Get
        End Property
        ReadOnly Property LeastOneMatchValue As String
            Get
                Return GetAttributeValue(Define, "LeastOneMatchValue")
            End Get
        End Property
#End Region

#Region " Public フィールド "
        ''' <summary>
        ''' 検査する要素
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Property Element As XElement
        ''' <summary>
        ''' Defineと同じ階層のパス
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Property Path As String
        ''' <summary>
        ''' 定義ファイル要素
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Property Define As XElement
        ''' <summary>
        ''' メッセージ出力時のアイテムエイリアス[申請者，氏名]<br/>
        ''' PathとElementからパス作成後値から引き直すので，中身は揃う．
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Property Address As String
#End Region

        ''' <summary>
        ''' Builds the path from the document root down, using local names only; for example, 氏名
        ''' under 申請者 under 申請書 gives "申請書/申請者/氏名". Repeated list entries therefore share one path
        ''' and one template element, and Define is Nothing when the template has no such path.
        ''' </summary>
        Public Sub New(ByVal targetElement As XElement, ByVal templateDoc As XDocument)
            Me.Element = targetElement
            Dim current As XElement = targetElement
            Dim strPath As String = current.Name.LocalName
            While current.Parent IsNot Nothing
                current = current.Parent
                strPath = current.Name.LocalName & "/" & strPath
            End While
            Me.Path = strPath
            ' The relative path is evaluated from the template document node, so its first step
            ' must match the template's root element name.
            Me.Define = templateDoc.XPathSelectElement(Me.Path)
        End Sub
    End Class

    ''' <summary>
    ''' コンストラクター
    ''' </summary>
    ''' <param name="eventType">イベント種別</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal eventType As EventType, ByVal baseInfo As Entity.申請書_基本情報)
        ' The event type is stored before the definition is loaded because the load error caption
        ' depends on it.
        _eventType = eventType
        _baseInfo = baseInfo
        '定義をセット
        LoadDefineFile(baseInfo)
    End Sub
    ''' <summary>
    ''' キャプション生成メソッド
    ''' </summary>
    ''' <returns>キャプション（処理名）</returns>
    ''' <remarks></remarks>
    Private Function CreateCaption() As String
        ' Print has no caption and falls through to String.Empty.
        Select Case _eventType
            Case EventType.Normal
                Return "整合性チェック"
            Case EventType.CreateDocument
                Return "申請ファイル作成"
        End Select
        Return String.Empty
    End Function
    ''' <summary>
    ''' 定義ファイルロードメソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadDefineFile(ByVal baseInfo As Entity.申請書_基本情報)
        ' On a missing file the user sees an error box and Define stays unset, so no template is
        ' available for the later checks.
        Dim filespec As String = AppSettings.GetTemplateFilePath(baseInfo.申請書種別.Value)
        If IO.File.Exists(filespec) = False Then
            MessageBox.Show(String.Format("{0}が存在しません。", "申請書定義ファイル"), CreateCaption(), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ' _define is the backing field of the Define auto-property, since VB names are not
        ' case-sensitive.
        Me._define = XDocument.Load(filespec)
    End Sub
    ''' <summary>
    ''' エラーメッセージを生成するメソッド<br/>
    ''' 文字列をメッセージに追加する
    ''' </summary>
    ''' <param name="msg">足し込む文字列</param>
    ''' <remarks></remarks>
    Private Sub AppendMessage(ByVal msg As String)
        ' 空白なら返す
        If String.IsNullOrEmpty(msg) Then
            ' Lets every validator return String.Empty for success and be passed here without a
            ' check.
            Exit Sub
        End If

        _messages.AppendLine(msg)
    End Sub

    ''' <summary>
    ''' バリデートメソッド<br/>
    ''' 再帰的に呼び出すので処理を分ける<br/>
    ''' 子要素について，条件に合えば再帰的実行
    ''' </summary>
    ''' <param name="rootElement">親要素</param>
    ''' <returns>チェック結果メッセージ</returns>
    ''' <remarks></remarks>
    Public Function Validate(ByVal rootElement As XElement) As Text.StringBuilder
        '必須チェックの際に不要な項目を削除するため
        If _eventType = EventType.CreateDocument Then
            ' Only top-level children whose Output is "True" survive; within each, direct children
            ' whose Output is "False" are removed first.
            Dim newElementList As New List(Of XElement)
            For Each element As XElement In rootElement.Elements
                Dim ve = New ValidateElement(element, _define)
                If ve.Output = Boolean.TrueString Then
                    '印刷項目の判定
                    Dim removeElements = ve.Element.Elements.Where(Function(e) New ValidateElement(e, _define).Output = Boolean.FalseString)
                    removeElements.Remove()
                    newElementList.Add(ve.Element)
                End If
            Next
            ' RemoveAll drops the root's attributes as well as its children before the kept
            ' children are added back in their original order.
            rootElement.RemoveAll()
            rootElement.Add(newElementList)
        End If

        '順番が重要，先に要素を検査してから，前後関係をチェックする
        CheckElementValue(rootElement)
        ' The same builder is returned on every call, so callers see all messages gathered so far.
        Return _messages
    End Function
    ''' <summary>
    ''' 要素を再帰的に検査するメソッド
    ''' </summary>
    ''' <param name="rootElement">親要素</param>
    ''' <remarks></remarks>
    Private Sub CheckElementValue(ByVal rootElement As XElement, Optional ByVal required As Boolean = True)
        '内部で回すので値を保存する
        Dim rootRequired As Boolean = required
        '子要素に対して
        For Each childElement As XElement In rootElement.Elements
            ' The flag belongs to the current child only; clearing it here keeps a both-input
            ' decision from carrying into the next sibling.
            checkBothFlag = False
            Dim ve As New ValidateElement(childElement, _define)
            ''定義ファイルにない場合処理をとばす(ネームスペース等属性をみない)
            If ve.Define Is Nothing Then
                ' Skipping here also skips the whole subtree, since recursion happens further
                ' down.
                Continue For
            End If
            ''必須チェックする適用要素かどうか
            If required Then
                'チェックグループに含まれていないものをはじく
                required = ShouldValidate(ve)
            End If
            ' Every message starts with this address, so it is built before the checks. By now
            ' required holds this child's own decision, which is also what its descendants inherit
            ' in the recursive call.
            ve.Address = CreateElementAddress(ve)
            ''該当定義のデータ型がNullでないなら型チェック (an empty value is left to the required check)
            If Not (ve.DataType = String.Empty) AndAlso Not String.IsNullOrEmpty(ve.Element.Value) Then
                ' Format checks run whether or not the element is required.
                AppendMessage(ValidateDataType(ve))
            End If
            ''上限バイト数が定義されている場合
            If Not (ve.MaxByte Is String.Empty) Then
                AppendMessage(ValidateMaxBytes(ve))
            End If
            ''行数が定義されている場合
            If Not (ve.RowLength Is String.Empty) Then
                AppendMessage(ValidateRowCount(ve))
            End If
            ''桁数チェック
            If Not (ve.Digit Is String.Empty) Then
                AppendMessage(ValidateDigit(ve))
            End If
            ''除外用語の確認　「類する」「除く」
            If Not (ve.RegexType Is String.Empty) Then
                AppendMessage(ValidateRegex(ve))
            End If

            ''必須チェック
            If required Then
                ' Normal runs only items with no FunctionRequired, Print only those marked
                ' "Print", and CreateDocument those with none or "Output".
                If (_eventType <> EventType.Print AndAlso String.IsNullOrEmpty(ve.FunctionRequired)) _
                    OrElse (ve.FunctionRequired = "Print" AndAlso _eventType = EventType.Print) _
                    OrElse (ve.FunctionRequired = "Output" AndAlso _eventType = EventType.CreateDocument) Then
                    ' ValidateRequire can append RequiredTarget to ve.Address, and ValidateGroup
                    ' then uses that changed address.
                    If ShouldRequiredCheck(ve) Then
                        AppendMessage(ValidateRequire(ve))
                    End If
                    If Not String.IsNullOrEmpty(ve.CheckGroup) Then
                        AppendMessage(ValidateGroup(ve))
                    End If
                End If

            End If
            ''双方入力でなく，さらに子要素がある場合
            If Not checkBothFlag Then
                ' While checkBothFlag is set, the children are not visited at all.
                If childElement.HasElements Then
                    CheckElementValue(childElement, required)
                End If
            End If
            ''ルートがTrue（必須チェック有）の場合，子要素に伝播させる
            If rootRequired Then
                ' Restores required for the next sibling; when the caller passed False, every
                ' sibling stays exempt from required checks.
                required = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' 要素のアドレスを文字列で作成するメソッド<br/>
    ''' List要素でない場合は，途中親要素をたどってパスに追加していく
    ''' </summary>
    ''' <param name="ve">ValidateElement</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateElementAddress(ByVal ve As ValidateElement) As String
        ' Walks up the template from the element's definition until a parent has DataType="List";
        ' each step cuts the last segment off retVal and saves it, so retVal ends at the list
        ' entry's path.
        Dim retVal As String = ve.Path
        Dim appendPaths As New List(Of String)
        Dim defineElement As XElement = ve.Define
        Dim chkElement As XElement = ve.Element
        ' At the root element the parent is Nothing, so GetAttributeValue gives String.Empty; the
        ' loop then ends through the Nothing check below, which means no List ancestor exists.
        Do While GetAttributeValue(defineElement.Parent, "DataType") <> "List"
            If defineElement.Parent Is Nothing Then
                defineElement = Nothing
                Exit Do
            End If
            retVal = retVal.Substring(0, retVal.Length - (defineElement.Name.LocalName.Length + 1))
            appendPaths.Add("/" & defineElement.Name.LocalName)
            defineElement = defineElement.Parent
            chkElement = chkElement.Parent
        Loop
        ' Example: path "申請書/X/Y/Z", where X's definition has DataType="List" and the data element
        ' Y has a 番号 child "2", becomes "X/Y(2)/Z".
        If defineElement IsNot Nothing Then
            If retVal.Substring(0, 4) = "申請書/" Then
                retVal = retVal.Substring(4)
            End If
            If chkElement.Element("番号") IsNot Nothing AndAlso Not String.IsNullOrEmpty(chkElement.Element("番号").Value) Then
                retVal &= "(" & chkElement.Element("番号").Value & ")"
            End If
            ' The saved segments were collected from the leaf upward, so they are appended in
            ' reverse.
            For i As Integer = appendPaths.Count - 1 To 0 Step -1
                retVal &= appendPaths(i)
            Next
        Else
            ' Without a List ancestor, retVal has been cut down to the root name, so the address
            ' is rebuilt from the full path minus its leading "申請書/".
            If ve.Path.Substring(0, 4) = "申請書/" Then
                retVal = ve.Path.Substring(4)
            End If
        End If

        retVal = ConvertItemName(retVal)
        Return retVal
    End Function
    ''' <summary>
    ''' メッセージに記載する項目名を変換する
    ''' </summary>
    ''' <param name="name"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertItemName(ByVal name As String) As String
        ' Each rule replaces every occurrence of a path fragment with the wording used in
        ' messages; the rules run in order, so a later rule sees the result of an earlier one.
        If name.IndexOf("申請者") >= 0 Then
            ' The 申請者 wording depends on the application's 判定区分 and 申請書種別.
            If GlobalConst.Get判定区分(_baseInfo.判定区分) = GlobalConst.判定区分.計画通知 AndAlso _baseInfo.申請書種別 <> GlobalConst.申請書種別.軽微変更該当証明申請書 Then
                name = name.Replace("申請者", "通知者官職")
            Else
                name = name.Replace("申請者", "提出者又は申請者")
            End If
        End If
        If name.IndexOf("計画変更_変更計画書") >= 0 Then
            name = name.Replace("計画変更_変更計画書", "計画変更")
        End If
        If name.IndexOf("計画変更_軽微変更該当証明申請書") >= 0 Then
            name = name.Replace("計画変更_軽微変更該当証明申請書", "軽微変更")
        End If
        If name.IndexOf("基準省令附則第3条の適用の有無") >= 0 Then
            name = name.Replace("基準省令附則第3条の適用の有無", "基準省令附則第3条又は令和4年改正基準省令附則第2項の適用の有無")
        End If
        If name.IndexOf("代理者/建築士事務所名_事務所名") >= 0 Then
            name = name.Replace("代理者/建築士事務所名_事務所名", "代理者/勤務先")
        End If
        If name.IndexOf("基準省令第4条第3項に掲げる数値の区分等") >= 0 Then
            name = name.Replace("基準省令第4条第3項に掲げる数値の区分等", "住宅共用部分の評価の有無（基準省令第4条第3項に掲げる数値の区分等）")
        End If
        Return name
    End Function
    ''' <summary>
    ''' 特定の属性の値を文字列で返す
    ''' </summary>
    ''' <param name="element">対象の要素</param>
    ''' <param name="attributeName">属性の名前</param>
    ''' <returns>文字列表現の属性値</returns>
    ''' <remarks></remarks>
    Private Shared Function GetAttributeValue(ByVal element As XElement, ByVal attributeName As String) As String
        ' Shared so that ValidateElement's properties can call it; a missing element and a missing
        ' attribute both give String.Empty, which callers treat as "not defined".
        If element Is Nothing Then
            Return String.Empty
        End If
        Dim attribute As XAttribute = element.Attribute(attributeName)
        If Not attribute Is Nothing Then
            Return attribute.Value
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' チェックグループに含まれるかどうかを判断するメソッド
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShouldValidate(ByVal ve As ValidateManager.ValidateElement) As Boolean
        ' Starts as True; each later block can override the result, and the CreateDocument block
        ' at the end has the final say.
        Dim retVal As Boolean = True
        If _eventType <> EventType.Print Then
            ' A FullCheck group is validated only after at least one of its items has been
            ' entered.
            If ve.RequiredType = "FullCheck" Then
                '処理フラグ
                Dim flagIsChecked As Boolean = False
                '呼び出しチェック要素すべてをチェック
                For Each elm As XElement In ve.Element.DescendantsAndSelf
                    'チェックフラグ
                    Dim flagContinue As Boolean = True
                    '定義からFullCheck属性を検索し，存在して、かつFalseなら次の要素へ
                    If GetAttributeValue(ve.Define.DescendantsAndSelf(elm.Name).FirstOrDefault, "FullCheck") <> "False" Then
                        '→チェックフラグを調べる
                        Dim checkAttr As XAttribute = ve.Define.DescendantsAndSelf(elm.Name).Attributes("Check").FirstOrDefault
                        '文字列が存在する場合は，NOT_CHECK等文字列が入っているということなので，チェックフラグをFalse
                        If Not checkAttr Is Nothing AndAlso Not String.IsNullOrEmpty(checkAttr.Value) Then
                            flagContinue = False
                        End If

                        ' Definitions are looked up by element name as the first match under the
                        ' group's definition, so a name used twice inside the group takes the
                        ' first definition's attributes.
                        If flagContinue AndAlso Not String.IsNullOrEmpty(elm.Value) Then
                            'チェックフラグがない中で，数値が入っているなら続行
                            Dim dataTypeAttr As XAttribute = ve.Define.DescendantsAndSelf(elm.Name).Attributes("DataType").FirstOrDefault
                            ' A container's Value joins all its descendant text, so items without
                            ' DataType or with DataType="List" are ignored, and a Boolean "0"
                            ' counts as not entered; a Boolean "1" or any text in a String item
                            ' turns the group on.
                            If dataTypeAttr Is Nothing OrElse dataTypeAttr.Value = "List" OrElse (dataTypeAttr.Value = "Boolean" AndAlso elm.Value = "0") Then
                                '何もしない
                                flagIsChecked = False
                            Else
                                '値が入っているなら，チェックするフラグをONにしてループを抜ける
                                flagIsChecked = True
                                Exit For
                            End If
                        End If

                    End If
                Next
                ' Stays False when nothing in the group counts as entered.
                retVal = flagIsChecked
            End If
        End If
        ' Runs when the definition has a RequiredItem attribute; its '^' parts become dictionary
        ' keys, so they must be distinct, and RequiredValue needs at least as many '^' parts.
        If ve.RequiredItem IsNot String.Empty Then
            Dim dic As New Dictionary(Of String, String)
            For i As Integer = 0 To ve.RequiredItem.Split("^"c).Count - 1
                dic.Add(ve.RequiredItem.Split("^"c)(i), ve.RequiredValue.Split("^"c)(i))
            Next
            ' Pairs are combined as a conjunction: a failing pair ends the loop with False, except
            ' the RequiredItemType="Check" case, which sets False without leaving the loop.
            ' Example: RequiredItem="A^B" with RequiredValue="1,2^Input" gives True when A is "2"
            ' and B has any value, and False when A is "3".
            For Each kvp As KeyValuePair(Of String, String) In dic
                Dim requireElement As XElement = Nothing
                Dim requireValues As String() = kvp.Value.Split(","c)
                Select Case GetAttributeValue(ve.Define, "RequiredItemPath")
                    Case "Brother"
                        requireElement = ve.Element.Parent.Descendants(kvp.Key).FirstOrDefault
                    Case "GrandBrother"
                        requireElement = ve.Element.Parent.Parent.Descendants(kvp.Key).FirstOrDefault
                    Case Else
                        ' The default searches the whole document and takes the first element with
                        ' that name in document order.
                        requireElement = ve.Element.Document.Root.XPathSelectElement("//" & kvp.Key)
                End Select
                If Not requireElement Is Nothing AndAlso Not String.IsNullOrEmpty(requireElement.Value) AndAlso Array.IndexOf(requireValues, requireElement.Value) >= 0 Then
                    retVal = True
                ElseIf requireElement Is Nothing Then
                    ' A missing target item means the condition cannot hold.
                    retVal = False
                    Exit For
                ElseIf kvp.Value.StartsWith("!") AndAlso kvp.Value.Length >= 2 _
                AndAlso requireElement.Value <> kvp.Value.Substring(1) Then
                    ''「!」不一致
                    ''「!」一致はElseIf前段で，それ以外はElse
                    retVal = True
                ElseIf kvp.Value = "Input" AndAlso Not String.IsNullOrEmpty(requireElement.Value) Then
                    ''入力あり
                    retVal = True
                ElseIf kvp.Value = "Empty" AndAlso String.IsNullOrEmpty(requireElement.Value) Then
                    ''空白ならtrueを返す
                    retVal = True
                ElseIf Not String.IsNullOrEmpty(requireElement.Value) AndAlso requireElement.Value = ve.BothValue Then
                    ' Matching BothValue means this element must stay empty: checkBothFlag turns
                    ' the later required and group checks into "entered" messages and stops
                    ' recursion into the children.
                    retVal = True
                    checkBothFlag = True
                ElseIf String.IsNullOrEmpty(kvp.Value) AndAlso Not String.IsNullOrEmpty(requireElement.Value) AndAlso String.IsNullOrEmpty(ve.BothValue) Then
                    ''必須項目に対し，対象に値があるなら
                    If String.IsNullOrEmpty(ve.RequiredItemType) Then
                        ''値があればtrue
                        retVal = True
                    Else
                        ' With "Check", the target counts only if one of its descendants is a
                        ' Boolean "1" or a filled non-Boolean item, judged by the definitions
                        ' under this element's template parent.
                        If ve.RequiredItemType = "Check" Then
                            retVal = False
                            '一つでもチェックされていればtrue
                            For Each dsnd As XElement In requireElement.Descendants
                                If GetAttributeValue(ve.Define.Parent.Descendants(dsnd.Name.LocalName).FirstOrDefault, "DataType") = "Boolean" Then
                                    If dsnd.Value <> "1" Then
                                        Continue For
                                    Else
                                        retVal = True
                                        Exit For
                                    End If
                                Else
                                    If Not String.IsNullOrEmpty(dsnd.Value) Then
                                        retVal = True
                                        Exit For
                                    End If
                                End If

                            Next
                        End If

                    End If
                Else
                    ' Any other combination fails, for example an "Empty" pair whose target has a
                    ' value.
                    retVal = False
                    Exit For
                End If
            Next
        End If
        ' LeastOneMatch replaces every earlier outcome: the result is False unless some listed
        ' item equals LeastOneMatchValue exactly.
        If Not String.IsNullOrEmpty(ve.LeastOneMatch) Then
            retVal = False
            Dim requireKey As String = ve.LeastOneMatchValue
            For Each matchKey As String In ve.LeastOneMatch.Split("^"c)
                Dim requireElement As XElement = ve.Element.Document.Root.XPathSelectElement("//" & matchKey)
                If requireElement IsNot Nothing AndAlso requireElement.Value = requireKey Then
                    retVal = True
                    Exit For
                End If
            Next
        End If

        ' For CreateDocument, the Output attribute overrides all earlier decisions, and FullCheck
        ' groups without an Output attribute are never required.
        If _eventType = EventType.CreateDocument Then
            If ve.Output = Boolean.TrueString Then
                retVal = True
            ElseIf ve.Output = Boolean.FalseString Then
                retVal = False
            ElseIf ve.RequiredType = "FullCheck" Then
                retVal = False
            End If
        End If
        Return retVal
    End Function


    ''' <summary>
    ''' DataType is resolved with Type.GetType, which gives Nothing for names it cannot resolve, and
    ''' then no message is produced. It is called only for a non-empty value.
    ''' </summary>
    Private Function ValidateDataType(ByVal ve As ValidateManager.ValidateElement) As String
        ' データ型、フォーマット検査
        Dim dtOut As Date
        'データ型がnullでないなら
        If Type.GetType(ve.DataType) Is GetType(String) Then
            ' XElement.Value is always a String, so this branch returns no message.
            If TypeOf ve.Element.Value Is String Then
                Return String.Empty
            Else
                Return String.Format("{0}が{1}ではありません。", ve.Address, "String型")
            End If
        ElseIf Type.GetType(ve.DataType) Is GetType(Integer) Then
            Dim retVal As Integer
            ' For example, "12" passes and "1.5" fails.
            If Integer.TryParse(ve.Element.Value, retVal) Then
                Return String.Empty
            Else
                Return String.Format("{0}が{1}ではありません。", ve.Address, "Integer型")
            End If
        ElseIf Type.GetType(ve.DataType) Is GetType(Decimal) Then
            Dim retVal As Decimal
            If Decimal.TryParse(ve.Element.Value, retVal) Then
                Return String.Empty
            Else
                Return String.Format("{0}が{1}ではありません。", ve.Address, "Decimal型")
            End If
        ElseIf Type.GetType(ve.DataType) Is GetType(Date) Then
            ' With a Format attribute, the message carries two lines: the type and the expected
            ' format.
            If ve.FormatAtt IsNot Nothing Then
                If CommonTools.DateTryParseExact(ve.Element.Value, ve.FormatAtt, dtOut) Then
                    Return String.Empty
                Else
                    Return String.Format("{0}が{1}ではありません。", ve.Address, "Date型") & Environment.NewLine _
                    & String.Format("{0}が{1}ではありません。", ve.Address, ve.FormatAtt)
                End If
            Else
                If CommonTools.DateTryParseExact(ve.Element.Value, "yyyyMMdddd", dtOut) Then
                    Return String.Empty
                Else
                    Return String.Format("{0}が{1}ではありません。", ve.Address, "Date型")
                End If
            End If
        ElseIf Type.GetType(ve.DataType) Is GetType(Boolean) Then
            ' Only the exact text "1" or "0" passes.
            If ve.Element.Value <> "1" AndAlso ve.Element.Value <> "0" Then
                Return String.Format("{0}が{1}ではありません。", ve.Address, "Boolean型")
            End If
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' Returns a message when the byte count of the value, with CR and LF removed, is over the
    ''' MaxBytes limit, which is converted with CommonTools.ValInt.
    ''' </summary>
    Private Function ValidateMaxBytes(ByVal ve As ValidateManager.ValidateElement) As String
        ' バイト数検査
        ' 入力値のバイト数が最大値を超えている場合
        ' Note.
        ' "\n"が入力値中に何個あってもバイト数計算には無関係なため除去しておく
        If CommonTools.ByteCount(ve.Element.Value.Replace(vbCr, String.Empty) _
                    .Replace(vbLf, String.Empty) _
                    .Replace(vbCrLf, String.Empty)) > CommonTools.ValInt(ve.MaxByte) Then
            Return String.Format("{0}が{1}バイトを超えています。", ve.Address, ve.MaxByte)
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' Counts rows as line breaks plus one after turning CRLF into LF, so one CRLF counts once; for
    ''' example, "a" CRLF "b" LF "c" is 3 rows and fails RowLength="2". An empty value is 1 row.
    ''' </summary>
    Private Function ValidateRowCount(ByVal ve As ValidateManager.ValidateElement) As String
        ' 行数検査
        Dim currentRow As Integer = 1
        For Each c As Char In ve.Element.Value.Replace(vbCrLf, vbLf)
            If c = vbCr OrElse c = vbLf OrElse c = vbCrLf OrElse c = Environment.NewLine Then
                currentRow += 1
            End If
        Next
        ' 入力値の行数が最大値を超えている場合
        If currentRow > CommonTools.ValInt(ve.RowLength) Then
            Return String.Format("{0}は{1}行以内で入力してください。", ve.Address, ve.RowLength)
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' Compares the ByteCount of each '.'-separated part of the value with the matching Digit
    ''' entry, in order.
    ''' </summary>
    Private Function ValidateDigit(ByVal ve As ValidateManager.ValidateElement) As String
        ' 桁数チェック

        '定義では少数部の値を「Digit="4,2"」のようにしている。
        '整数部の桁数を見るときは、「0,Digit」とする。
        Dim digitCheck() As String = Split(ve.Digit, ",")
        '入力値を「.」で分割する。
        Dim valElement() As String = Split(ve.Element.Value, ".")

        'バイト数を格納する。
        For i As Integer = 0 To valElement.Count - 1
            valElement(i) = CommonTools.ByteCount(valElement(i)).ToString
        Next
        '入力値分繰り返す。
        For j As Integer = 0 To valElement.Count - 1
            ' More parts than Digit entries, such as Digit="5" with "1.5", is reported as allowing
            ' 0 decimal places.
            If valElement.Length > digitCheck.Length Then
                Return String.Format("{0}の入力桁数に誤りがあります。" & _
                            "正しい桁数は整数部分{1}桁、小数点以下{2}桁です。", _
                            ve.Address, digitCheck(0), "0")
            Else
                ' 入力値の桁数が最大値を超えている場合
                If CommonTools.ValInt(valElement(j)) > CommonTools.ValInt(digitCheck(j)) Then
                    ' Example: Digit="4,2" with counts 3 and 3 for "123.456" passes the integer
                    ' part, fails the decimal part, and names 4 and 2 in the message.
                    Select Case digitCheck.Length
                        Case 1
                            Return String.Format("{0}の入力桁数に誤りがあります。" & _
                                        "正しい桁数は整数{1}桁です。", _
                            ve.Address, digitCheck(0))

                        Case 2
                            Return String.Format("{0}の入力桁数に誤りがあります。" & _
                            "正しい桁数は整数部分{1}桁、小数点以下{2}桁です。", _
                            ve.Address, digitCheck(0), digitCheck(1))

                    End Select
                    ' Reached only when Digit has more than two entries, which ends the check
                    ' without a message.
                    Exit For
                End If
            End If
        Next
        Return String.Empty
    End Function

    Private Function ValidateRegex(ByVal ve As ValidateManager.ValidateElement) As String
        ' 正規表示パターンチェック

        ' 電話番号
        If ve.RegexType = "TellNumber" Then
            ' An empty value passes; otherwise only digits and hyphens are allowed, at most 20
            ' characters in total.
            If String.IsNullOrEmpty(ve.Element.Value) OrElse System.Text.RegularExpressions.Regex.IsMatch(ve.Element.Value, "^[0-9-]{0,20}$") Then
                Return String.Empty
            Else
                Return String.Format("{0}に不正な文字が含まれています。", ve.Address)
            End If
        ElseIf ve.RegexType = "UseSummary" Then
            '除外するための文字列
            Dim exResult As New List(Of String)
            exResult.Add("類する")
            exResult.Add("除く")
            exResult.Add("専ら")
            Dim errText As String = String.Empty
            ' All forbidden words found are listed, joined with "、"; for example, a value
            ' containing 類する and 専ら reports 「類する、専ら」.
            For Each regItem As String In exResult
                If ve.Element.Value.IndexOf(regItem) >= 0 Then
                    errText &= regItem & "、"
                End If
            Next
            If Not String.IsNullOrEmpty(errText) Then
                ' Drops the trailing separator left by the loop.
                If errText.LastIndexOf("、") = errText.Length - 1 Then
                    errText = errText.Substring(0, errText.Length - 1)
                End If
                Return String.Format("{0}に「{1}」という文字列が含まれています。", _
                        ve.Address, errText)
            End If
            '必須なのに未記入
            Dim exResult2 As New List(Of String)
            exResult2.Add("その他")
            For Each regItem As String In exResult2
                ' Only an exact match fails, so "その他" followed by more text passes.
                If ve.Element.Value = regItem Then
                    Return String.Format("{0}を詳細に入力してください。", ve.Address)
                End If
            Next
        ElseIf ve.RegexType = "Value>0" Then
            ' Uses CommonTools.ValDecimal for the number; an empty value passes.
            If Not String.IsNullOrEmpty(ve.Element.Value) AndAlso CommonTools.ValDecimal(ve.Element.Value) <= 0 Then
                Return String.Format("{0}には0を超える値を入力してください。", ve.Address)
            End If
        End If

        Return String.Empty
    End Function

    ''' <summary>
    ''' Decides from the parent's definition whether a required item is checked now: for an "Input"
    ''' parent, or an item with InputGroup, only once something in the same group has been entered.
    ''' </summary>
    Private Function ShouldRequiredCheck(ByVal ve As ValidateManager.ValidateElement) As Boolean
        ''必須チェックできる状態にあるか
        ''必須のチェックは親が判定する
        Dim parentVE As New ValidateManager.ValidateElement(ve.Element.Parent, _define)

        ''親がChildInputの場合は，さらに親を判定に使う
        If parentVE.RequiredType = "ChildInput" Then
            parentVE = New ValidateManager.ValidateElement(parentVE.Element.Parent, _define)
        End If

        Dim retVal As Boolean
        ' When the parent lacks RequiredType="Input" and the item has no InputGroup, the item is
        ' always checked.
        If parentVE.RequiredType <> "Input" AndAlso String.IsNullOrEmpty(ve.InputGroup) Then
            retVal = True
        Else
            ''除外キーが定義され，かつ値が一致する場合
            If Not String.IsNullOrEmpty(parentVE.ExceptionItem) AndAlso parentVE.Element.Element(parentVE.ExceptionItem).Value = parentVE.ExceptionValue Then
                ' The child named by ExceptionItem must exist under the parent, since its Value is
                ' read directly; a matching value forces the check.
                retVal = True
            Else
                ''親のInputグループ内の子孫要素について，
                ''検査対象要素でない者（InputGroup="Exclude"）を外し，
                ''条件を満たすものがあればTrueを返す
                For Each child In parentVE.Element.Descendants
                    ' The scan covers every descendant of the parent, including the item itself
                    ' and nested containers whose Value joins their children's text.
                    Dim chVe As New ValidateManager.ValidateElement(child, _define)
                    ''検証用のBaseが定義されている場合，対象項目の値を確認する
                    ''BaseとValueが合致しない場合，対象項目の必須判定になるよう，InputTriggerを「Enable」とする
                    If Not String.IsNullOrEmpty(chVe.TriggerKey) Then
                        ' The cast gives Nothing when no element has that name, and VB string
                        ' comparison treats Nothing as empty text.
                        If CType(ve.Element.Document.Root.Descendants(chVe.TriggerKey).FirstOrDefault, String) <> chVe.TriggerValue Then
                            chVe.InputTrigger = "Enable"
                        End If
                    End If
                    ''検査区分を検査
                    If chVe.InputGroup <> "Exclude" Then
                        ''検査対象の検査区分が実行区分のグループにあり，
                        ''検査対象の検査区分は有効化されている
                        If (String.IsNullOrEmpty(ve.InputGroup) OrElse ve.InputGroup = chVe.InputGroup) AndAlso chVe.InputTrigger <> "Disable" Then
                            'タイプがチェックの場合
                            If chVe.RequiredType = "Check" Then
                                ''チェック要素が一つでもtrueならtrue
                                If child.Elements.Any(Function(e) e.Value = "1") Then
                                    ' For a Check item, one direct child with "1" is enough.
                                    Return True
                                End If

                            End If

                            ' Other items count when they hold something other than "0" and are
                            ' not marked Check="False".
                            If Not String.IsNullOrEmpty(child.Value) AndAlso child.Value <> "0" AndAlso chVe.Check <> Boolean.FalseString AndAlso chVe.RequiredType <> "Check" Then
                                ''エレメントの値がNullでないなら
                                Return True
                            End If

                        End If
                    End If
                Next
                ' Nothing in the group has been entered, so the required check is skipped.
                Return False
            End If
        End If
        Return retVal
    End Function
    ''' <summary>
    ''' 必須チェックを行うメソッド
    ''' </summary>
    ''' <param name="ve">検査項目</param>
    ''' <returns>エラーメッセージ</returns>
    ''' <remarks></remarks>
    Private Function ValidateRequire(ByVal ve As ValidateManager.ValidateElement) As String
        '必須チェックを行う
        If ve.Required = Boolean.TrueString OrElse Not String.IsNullOrEmpty(ve.FunctionRequired) Then
            '双方入力でない場合
            If Not checkBothFlag Then
                ' A Boolean "0" means unselected and is reported as not selected rather than not
                ' entered.
                If ve.DataType = "Boolean" Then
                    If ve.Element.Value = "0" OrElse String.IsNullOrEmpty(ve.Element.Value) Then
                        Return String.Format("{0}が選択されていません。", ve.Address)
                    End If
                End If
                If String.IsNullOrEmpty(ve.Element.Value) Then
                    Return String.Format("{0}が入力されていません。", ve.Address)
                End If
            Else
                ' In both-input mode the rule is inverted: any value is reported as entered.
                If Not String.IsNullOrEmpty(ve.Element.Value) OrElse ve.DataType = "Boolean" AndAlso ve.Element.Value = "1" Then
                    Return String.Format("{0}が入力されています。", ve.Address)
                End If
            End If
        End If
        ' RequiredType="Check" is tested even when Required is not set, and also after a plain
        ' required check has passed.
        If ve.RequiredType = "Check" Then
            Dim retVal As Boolean = True
            Dim dataType As Type = Nothing
            '検査項目が設定されている場合
            If Not String.IsNullOrEmpty(ve.RequiredTarget) Then
                ' ve.Address is changed here, and ValidateGroup, called next for the same item,
                ' reports with this longer address.
                ve.Address += "/" & ve.RequiredTarget
            End If
            ' Descendant definitions are found by local name under this item's definition;
            ' descendants whose definition has no DataType are ignored.
            For Each dsnd As XElement In ve.Element.Descendants
                If String.IsNullOrEmpty(ve.RequiredTarget) OrElse dsnd.Name.LocalName = ve.RequiredTarget Then
                    If GetAttributeValue(ve.Define.Descendants(dsnd.Name.LocalName).FirstOrDefault, "DataType") = "Boolean" Then
                        dataType = GetType(Boolean)
                        ' For Boolean items, both "1" and "2" count as ticked.
                        If dsnd.Value = "1" OrElse dsnd.Value = "2" Then
                            retVal = False
                            Exit For
                        End If
                    Else
                        If Not String.IsNullOrEmpty(GetAttributeValue(ve.Define.Descendants(dsnd.Name.LocalName).FirstOrDefault, "DataType")) Then
                            dataType = GetType(String)
                            If Not String.IsNullOrEmpty(dsnd.Value) AndAlso dsnd.Value <> "0" _
                            AndAlso GetAttributeValue(ve.Define.Descendants(dsnd.Name.LocalName).FirstOrDefault, "Check") <> Boolean.FalseString Then
                                retVal = False
                                Exit For
                            End If
                        End If
                    End If
                End If
            Next
            If retVal AndAlso Not checkBothFlag Then
                ' dataType holds the kind of the last typed descendant seen, which picks the
                ' wording; with no typed descendant, the not-entered message is used.
                If dataType Is GetType(Boolean) Then '全部falseかチェック
                    Return String.Format("{0}の項目のうち、どれか一つをチェックしてください。", ve.Address)
                Else
                    Return String.Format("{0}が入力されていません。", ve.Address)
                End If
            ElseIf Not retVal AndAlso checkBothFlag Then
                ' In both-input mode, any ticked or filled descendant is reported.
                Return String.Format("{0}が入力されています。", ve.Address)
            End If
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' チェックグループ対象項目必須チェックメソッド
    ''' </summary>
    ''' <param name="ve">検査項目</param>
    ''' <returns>エラーメッセージ</returns>
    ''' <remarks></remarks>
    Private Function ValidateGroup(ByVal ve As ValidateManager.ValidateElement) As String
        ' Looks for any filled member of the same CheckGroup among the descendants of the item's
        ' parent, matching definitions by local name under the template parent.
        Dim flg As Boolean = False
        Dim nameList As New List(Of String)
        For Each ele As XElement In ve.Element.Parent.Descendants
            If GetAttributeValue(ve.Define.Parent.Descendants(ele.Name.LocalName).FirstOrDefault, "CheckGroup") = ve.CheckGroup Then
                '自要素はリストに入れない
                If ele IsNot ve.Element Then
                    ' Names are collected only until the first filled member, but they are used
                    ' only when no member is filled, so the list is then complete.
                    nameList.Add(ele.Name.LocalName)
                End If
                ' A Boolean "0" counts as empty; any other non-empty value fills the group.
                If Not String.IsNullOrEmpty(ele.Value) AndAlso (GetAttributeValue(ve.Define.Parent.Descendants(ele.Name.LocalName).FirstOrDefault, "DataType") <> "Boolean" _
                OrElse ele.Value <> "0") Then
                    flg = True
                    Exit For
                End If
            End If
        Next
        If flg = False AndAlso Not checkBothFlag Then
            Dim targetName As String = ve.Address
            For Each eleName As String In nameList
                targetName = targetName & "、" & eleName
            Next
            ' Example: master address "X/A" with members B and C gives
            ' "X/A、B、Cのうち、どちらかを入力してください。"; members that are not GroupMaster return nothing.
            If ve.GroupMaster = Boolean.TrueString Then
                Return String.Format("{0}のうち、どちらかを入力してください。", targetName)
            End If
        ElseIf checkBothFlag AndAlso Not String.IsNullOrEmpty(ve.Element.Value) Then
            Return String.Format("{0}が入力されています。", ve.Address)
        End If
        Return String.Empty
    End Function

End Class
