' Base dialog that hides its icon and taskbar entry and builds an A4 portrait print dialog for
' derived dialogs. Reading InputInfo first calls the overridable InputCheck, so the value returned
' is whatever the override stored in _inputCheck.
Imports System.Drawing.Printing
Public Class MasterDialog

#Region "プロパティ"
    ''' <summary>入力した情報が妥当かどうかを返す（データバインド）  
    ''' データバインドを行った場合はTrue（書き込み）
    ''' 
    ''' </summary>
    ''' <value>True:情報を正常に入力、False:異常データあり</value>
    ''' <returns>Drue:情報を正常に入力、False:異常データあり</returns>
    '''  
    ''' <remarks></remarks>
    Dim _inputCheck As Boolean
    Public Property InputInfo() As Boolean
        Get
            ' The base InputCheck does nothing, so without an override the getter returns the last
            ' value assigned.
            InputCheck()
            Return _inputCheck
        End Get
        Set(ByVal value As Boolean)
            _inputCheck = value
        End Set
    End Property
#End Region

#Region "メソッド"


    '/// <summary>データバインドを行ったコントロールをチェックし適切なデータがバインドされているか</summary>
    Public Overridable Sub InputCheck()
    End Sub

#End Region

    ' タスクバーにアイコンは表示しない
    Sub New()
        InitializeComponent()
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
    End Sub

    ''' <summary>
    ''' オーバーライド可能なPrintDialogを作成して返します。
    ''' 派生クラスで必要に応じて変更してください。
    ''' </summary>
    ''' <returns>PrintDialogを返します。</returns>
    ''' <remarks></remarks>
    Protected Overridable Function CreatePrintDialog() As PrintDialog
        Dim pd As New PrintDialog
        pd.Document = New PrintDocument
        ' The last A4 entry listed wins; if the printer lists no A4 size, the default paper size
        ' and orientation stay unchanged.
        For Each psize As PaperSize In pd.PrinterSettings.PaperSizes
            ' A4サイズに設定する
            If psize.Kind = PaperKind.A4 Then
                pd.Document.DefaultPageSettings.PaperSize = psize
                pd.Document.DefaultPageSettings.Landscape = False
            End If
        Next
        pd.UseEXDialog = True

        Return pd
    End Function

End Class
