''' <summary>
''' トップメニューマスタ制御モデル
''' </summary>
Public Class TopMenuControlModel
    Inherits ResultModel


    ''' <summary>
    ''' ログングループID
    ''' </summary>
    Public Property LoginGroupID As String


    ''' <summary>
    ''' 単位区分
    ''' </summary>
    Public Property TaniKbn As String


    ''' <summary>
    ''' 法人メニュー利用許可フラグ
    ''' </summary>
    Public Property UseHojinMenu As Boolean


    ''' <summary>
    ''' 個人メニュー利用許可フラグ
    ''' </summary>
    Public Property UseKojinMenu As Boolean


    ''' <summary>
    ''' 年末調整メニュー利用許可フラグ
    ''' </summary>
    Public Property UseNenmatsuMenu As Boolean


    ''' <summary>
    ''' 相続メニュー利用許可フラグ
    ''' </summary>
    Public Property UseSozokuMenu As Boolean


    ''' <summary>
    ''' 顧問先一覧
    ''' </summary>
    Public Property Komonsakis As New List(Of TopMenuKomonsaki)

End Class
