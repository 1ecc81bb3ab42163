''' <summary>
''' 顧問先モデル
''' </summary>
Public Class TopMenuKomonsaki


    ''' <summary>
    ''' 顧問先グループID
    ''' </summary>
    Public Property KomonsakiGroupID As String


    ''' <summary>
    ''' 顧問先名
    ''' </summary>
    Public Property KomonsakiName As String


    ''' <summary>
    ''' 顧問先名(ルビ)
    ''' </summary>
    Public Property KomonsakiNameRuby As String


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

End Class
