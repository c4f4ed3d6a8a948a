' Lists duplicate property records: the constructor fetches them once from IndexFileController
' into the field, the Load handler adds one grid row per record, and 同一物件数 counts that same
' sequence.
Imports System.Xml.Linq

Public Class 同一物件リストダイアログ
  Inherits MasterDialog

#Region "定数 - なし"

#End Region

#Region "メンバー"

  ''' <summary>
  ''' 重複物件リスト
  ''' </summary>
  Private _同一物件リスト As IEnumerable(Of XElement)

#End Region

#Region "プロパティ"

  ''' <summary>
  ''' 同一物件数取得プロパティ
  ''' </summary>
  Public ReadOnly Property 同一物件数 As Integer
    Get
      Return _同一物件リスト.Count()
    End Get
  End Property

#End Region

#Region "コンストラクタ"
  ''' <summary>
  ''' コンストラクタ
  ''' </summary>
  Public Sub New()
    MyBase.New()
    InitializeComponent()
    Dim ifc = New IndexFileController()
    _同一物件リスト = ifc.Search物件_重複物件()
  End Sub

#End Region

#Region "イベントハンドラ"
  ''' <summary>
  ''' 画面ロードイベントハンドラ
  ''' </summary>
  Private Sub 同一物件リストダイアログ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      With SearchDataGridView
        For Each i In _同一物件リスト
          Dim rowIndex = .Rows.Add()
          Dim dgvr = .Rows(rowIndex)
          ' The child-axis Value gives the text of the first matching element, or Nothing when the
          ' element is missing, which leaves the cell empty.
          dgvr.Cells(Column物件名.Name).Value = i.<物件名>.Value
          dgvr.Cells(Column建築主名.Name).Value = i.<建築主名>.Value
          ' The four address parts are joined with no separator, and a missing part adds nothing.
          dgvr.Cells(Column地名地番.Name).Value = _
          String.Concat(i.<地名地番_都道府県>.Value, _
                        i.<地名地番_市区郡>.Value, _
                        i.<地名地番_区町村>.Value, _
                        i.<地名地番_番地>.Value)
        Next
      End With
    Catch ex As Exception
      ErrorCatch.OnError(ex, True)
    End Try
  End Sub

#End Region


End Class
