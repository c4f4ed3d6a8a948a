''' <summary>
''' Holds the fixed texts shown to the user, grouped by prefix into information, warning, error,
''' question and screen notice messages, with the number ranges loosely grouping related screens.
''' Entries containing {0}, {1} or {2} are composite format strings meant for String.Format, which
''' throws a FormatException if it is given fewer arguments than the highest placeholder needs.
''' Multi-line messages are built by concatenating vbCrLf or ControlChars.CrLf, which are the same
''' two-character line break. Because these are Const, their values are compiled into the calling
''' code.
''' </summary>
Public Class Messages
    Public Const Information001 As String = "データを保存しました。"
    Public Const Information002 As String = "データを削除しました。"
    Public Const Information003 As String = "データをクリアしました。"
    Public Const Information004 As String = "ファイルを保存しました。"
    Public Const Information005 As String = "インポートが完了しました。"
    Public Const Information006 As String = "エクスポートが完了しました。"
    Public Const Information101 As String = "物件名を変更しました。"
    Public Const Information102 As String = "整合性チェックが正常に終了しました。"
    Public Const Information103 As String = "物件データ保存先フォルダを設定しました。"
    Public Const Information104 As String = "物件のロックを解除しました。"
    Public Const Information105 As String = "新しいバージョンのツールで作成されたファイルのため、インポートできませんでした。" & ControlChars.CrLf & "最新版のツールをインストールしてください。"
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so the lowercase "information201" is
    ''' referenced the same way as the other Information constants; {0} takes the number of
    ''' dwellings created.
    ''' </summary>
    Public Const information201 As String = "住戸を{0}つ作成しました。"
    Public Const Information202 As String = "住戸を{0}つ追加しました。"
    Public Const Information203 As String = "住戸を{0}つ削除対象としました。"
    Public Const Information204 As String = "住戸は作成済です。"

    ''' <summary>
    ''' In the numbered warnings, {0} is the caption of the item being checked.
    ''' </summary>
    Public Const Warning001 As String = "{0}は必須入力です。"
    Public Const Warning002 As String = "{0}が入力されていません。"
    Public Const Warning003 As String = "{0}が選択されていません。"
    Public Const Warning004 As String = "{0}が変更されていません。"
    Public Const Warning005 As String = "ファイルが指定されていません。"
    Public Const Warning006 As String = "指定されたファイルは存在しません。"
    Public Const Warning007 As String = "フォルダが指定されていません。"
    Public Const Warning008 As String = "指定されたフォルダは存在しません。"
    Public Const Warning009 As String = "ファイルの拡張子が正しくありません。"
    Public Const Warning010 As String = "{0}が選択されていません。"
    ''' <summary>
    ''' This needs two arguments, the item caption and the byte limit; for example,
    ''' String.Format(Warning011, "物件名", 100) reports that the item exceeds 100 bytes.
    ''' </summary>
    Public Const Warning011 As String = "{0}が{1}バイトを超えています。"
    Public Const Warning012 As String = "{0}には0を超える値を入力してください。"
    ''' <summary>
    ''' {1} is the allowed count of integer digits; Warning014 adds {2} for the count of decimal
    ''' digits.
    ''' </summary>
    Public Const Warning013 As String = "{0}の入力桁数に誤りがあります。正しい桁数は整数{1}桁です。"
    Public Const Warning014 As String = "{0}の入力桁数に誤りがあります。正しい桁数は整数部分{1}桁、小数点以下{2}桁です。"
    Public Const Warning015 As String = "{0}は{1}行以内で入力してください。"
    Public Const Warning016 As String = "{0}が{1}ではありません。"
    Public Const Warning017 As String = "{0}に不正な文字が含まれています。"
    Public Const Warning018 As String = "{0}の項目のうち、どれか一つをチェックしてください。"
    Public Const Warning019 As String = "{0}を詳細に入力してください。"
    ''' <summary>
    ''' {1} is the forbidden text found in the item named by {0}, and it is shown between 「」 quotes.
    ''' </summary>
    Public Const Warning020 As String = "{0}に「{1}」という文字列が含まれています。"
    Public Const Warning021 As String = "{0}が入力されています。"
    Public Const Warning022 As String = "{0}のうち、どちらかを入力してください。"
    Public Const Warning023 As String = "{0}の複数作成は出来ません。"
    Public Const Warning024 As String = "一致するデータが見つかりません。"
    Public Const Warning025 As String = "検索結果が多すぎるため表示できません。条件を再入力してください。"
    Public Const Warning026 As String = "取込対象のデータが存在しません。"
    Public Const Warning027 As String = "指定されたフォルダにファイルの書き込みができません。"
    Public Const Warning028 As String = "指定されたフォルダは建築確認申請書作成ツールで使用されているため使用できません。"
    Public Const Warning101 As String = "申請書データが保存されていません。"
    Public Const Warning102 As String = "他のユーザーが物件を編集中です。"
    Public Const Warning103 As String = "物件検索結果がありません。物件検索画面に戻り検索を行ってください。"
    Public Const Warning104 As String = "選択した物件には既に{0}が存在しており、複数作成は出来ません。"
    Public Const Warning105 As String = "{0}は令和3年8月27日付で機関代表者が交代しています。交付者欄を確認して下さい。"
    Public Const Warning106 As String = "建築物の住戸の数は999以下を指定してください。"
    Public Const Warning107 As String = "第四面「2．建築物の住戸の数」の「第五面を作成」が行われていません。"
    Public Const Warning108 As String = "第四面「2．建築物の住戸の数」に入力した数と第五面の住戸の数が一致しません。"
    Public Const Warning109 As String = "第三面「6．建築物の用途」で「共同住宅等」または「複合建築物」を選択した場合のみ入力可能です。"
    ''' <summary>
    ''' This needs three arguments: {0} identifies the dwelling, {1} is the option chosen for heat
    ''' loss, and {2} is the energy option that cannot be combined with it.
    ''' </summary>
    Public Const Warning110 As String = "第五面/住戸に関する事項({0})/「4．住戸のエネルギー消費性能」において、 (外壁、窓等を通しての熱の損失の防止に関する事項) で「{1}」を選択した場合は、(一次エネルギー消費量に関する事項) で「{2}」は選択できません。"
    ''' <summary>
    ''' Three sentences joined by vbCrLf, so the dialog shows them on three lines.
    ''' </summary>
    Public Const Warning121 As String = "物件データが存在しません。" & vbCrLf & "他のユーザーが物件を削除した可能性があります。" & vbCrLf & "物件を再検索してください。"
    Public Const Warning122 As String = "現在編集中の物件が存在します。" & vbCrLf & "編集中の物件はオプションダイアログの物件ロック解除画面より確認可能です。"

    ''' <summary>
    ''' Warning201 to Warning205 cover the source and destination numbers and ranges of a copy
    ''' operation.
    ''' </summary>
    Public Const Warning201 As String = "コピー元に0以外の数字を入力してください。"
    Public Const Warning202 As String = "コピー先に0以外の数字を入力してください。"
    Public Const Warning203 As String = "コピー先の範囲が正しくありません。"
    Public Const Warning204 As String = "コピー元のデータが存在しません。"
    Public Const Warning205 As String = "コピー先のデータが存在しません。"

    Public Const Warning301 As String = "Microsoft Excelがインストールされていません。"
    Public Const Warning302 As String = "建築確認申請書作成ツールがインストールされていません。"
    Public Const Warning303 As String = "建築確認申請書作成ツールのデータが存在しません。"

    Public Const Error001 As String = "{0}が存在しません。"
    Public Const Error002 As String = "ファイルのデータが正しくありません。"
    Public Const Error003 As String = "ファイルの形式がZIP形式ではありません。"
    ''' <summary>
    ''' {0} is the action that failed, inserted before "できませんでした".
    ''' </summary>
    Public Const Error004 As String = "ファイルが使用されています、{0}できませんでした。"
    Public Const Error005 As String = "PDFファイルを開くことができません。"
    Public Const Error006 As String = "インターネットに接続していないため、{0}を表示できません。"
    Public Const Error007 As String = "インポートファイルがZIP形式ではありません。"
    Public Const Error008 As String = "インポートファイルのデータが正しくありません。"
    Public Const Error009 As String = "インデックスデータファイルのオープンに失敗しました。"

    Public Const Question001 As String = "変更された情報があります。保存せずに破棄しますか？"
    Public Const Question002 As String = "{0} のデータを新規作成します。よろしいですか？"
    Public Const Question003 As String = "{0} のデータを上書保存します。よろしいですか？"
    Public Const Question004 As String = "{0} のデータを削除します。よろしいですか？"
    Public Const Question005 As String = "データをクリアします。よろしいですか？"
    Public Const Question006 As String = "「{0}」の全てのデータをクリアします。よろしいですか？"
    Public Const Question101 As String = "前回の申請書のデータを読み込みますか？"
    Public Const Question102 As String = "既に同一の物件名が登録されています。よろしいですか？"
    Public Const Question103 As String = "「非住宅建築物」または「一戸建ての住宅」を選択した場合、第五面に入力した内容はクリアされます。よろしいですか？"
    ''' <summary>
    ''' {0} receives the name of the property whose edit lock is about to be released, shown on its
    ''' own line.
    ''' </summary>
    Public Const Question104 As String = "下記物件の編集中ロックを解除しますがよろしいですか？" & vbCrLf & "物件名：{0}"
    Public Const Question201 As String = "マスタインポートを行うと、現在のマスタは上書きされます。" & vbCrLf & "インポートを行いますか？"
    Public Const Question202 As String = "マスタインポートを行うと、現在のマスタに追加されます。" & vbCrLf & "インポートを行いますか？"
    Public Const Question203 As String = "編集中の行があります。エクスポートを行いますか？"
    Public Const Question301 As String = "この機能は作成途中の申請書やテンプレートとする申請書の抽出機能であり、" & vbCrLf & "申請用ファイルを作成するものではありません。" & vbCrLf & "エクスポートを継続するには「はい」を、中止するには「いいえ」をクリックしてください。"
    ''' <summary>
    ''' This needs two arguments, the property in {0} and the application form in {1}, each on its
    ''' own line; Question303 uses the same layout.
    ''' </summary>
    Public Const Question302 As String = "物件：{0}" & vbCrLf & "申請書：{1}" & vbCrLf & "を抽出します。よろしいですか？"
    Public Const Question303 As String = "物件：{0}" & vbCrLf & "申請書：{1}" & vbCrLf & "を作成します。よろしいですか？"
    Public Const Question304 As String = "このファイルは新しいバージョンのツールで作成されているため、インポートによってデータが欠損する可能性があります。" & vbCrLf & "処理を続行しますか？"
    Public Const Question305 As String = "物件データインポートを行うと、現在の物件データに追加されます。" & vbCrLf & "インポートを行いますか？"

    '''<summary>画面定型文</summary>
    Public Const Notice001 As String = "仮換地の場合（土地区画整理事業地内等）は、底地番（建築場所の地名地番）、仮換地、従前地番の順に入力してください。（仮換地以降は番地欄に入力してください。）" & vbCrLf &
            "※従前地番については分かる範囲で結構ですが、特定行政庁により記載を求める場合があります。" & vbCrLf &
            "※特定行政庁により記載内容に指示等がある場合はその内容としてください。" & vbCrLf & vbCrLf &
            "例：東京都港区赤坂1丁目の一部（仮換地：赤坂北土地区画整備事業1街区1番地、従前地番：東京都港区赤坂2丁目1番）"

    ''' <summary>
    ''' A multi-line notice with no placeholders, so it can be shown as is, without String.Format.
    ''' </summary>
    Public Const Notice002 As String = "作成途中の申請書やテンプレートとする申請書の抽出機能です。" & vbCrLf &
            "表示されている申請書のうち、エクスポートしたいものの[選択]ボタンをクリックしてください。" & vbCrLf &
            "エクスポートを中止する場合は、このボタンをもう一度クリックしてください。"

    ''' <summary>
    ''' {0} is filled with the kind of document, and the second line follows a ControlChars.CrLf
    ''' break.
    ''' </summary>
    Public Const Notice003 As String = "下記の{0}で交付者が異なりますので代表者名の修正をお願いします。" & ControlChars.CrLf & "※2021年8月26日以前の場合、代表者名を「山田　太郎」"
End Class
