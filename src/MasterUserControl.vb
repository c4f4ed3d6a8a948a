''' <summary>
''' User-control counterpart of MasterDialog's check pattern: reading InputInfo first runs the
''' overridable InputCheck, which derived controls use to store a result in _inputCheck. The base
''' check does nothing.
''' </summary>
Public Class MasterUserControl
#Region "プロパティ"
    ''' <summary>入力した情報が妥当かどうかを返す（データバインドを扱う場合）  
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
            InputCheck()
            Return _inputCheck
        End Get
        Set(ByVal value As Boolean)
            _inputCheck = value
        End Set
    End Property


#End Region

    ''' <summary>データバインドを行ったコントロールをチェックし適切なデータがバインドされているか</summary>
    Public Overridable Sub InputCheck()
    End Sub

End Class
