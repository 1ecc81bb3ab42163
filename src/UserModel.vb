''' <summary>
''' ユーザーモデル
''' </summary>
Public Class UserModel
    Inherits ResultModel

    ''' <summary>
    ''' ユーザーID
    ''' </summary>
    Public Property UserID As String

    ''' <summary>
    ''' ユーザー内部ID
    ''' </summary>
    Public Property InternalID As Integer

    ''' <summary>
    ''' グループID
    ''' </summary>
    Public Property GroupID As String

    ''' <summary>
    ''' グループ区分
    ''' </summary>
    Public Property GroupKbn As String

    ''' <summary>
    ''' ユーザー名
    ''' </summary>
    Public Property UserName As String

    ''' <summary>
    ''' 代表者FLG
    ''' </summary>
    Public Property Represent As Boolean


    ''' <summary>
    ''' 代表者権限フラグ
    ''' </summary>
    Public Property RepresentPermission As Boolean


    ''' <summary>
    ''' ユーザー名(略称)
    ''' </summary>
    Public Property UserNameRyakusyo As String


    ''' <summary>
    ''' 管理者権限
    ''' </summary>
    Public Property AdminiPermission As Boolean


    ''' <summary>
    ''' サブシステムパーミションフラグ
    ''' </summary>
    Public Property FuncPermissionFlg As Boolean


    ''' <summary>
    ''' 顧問先パーミションフラグ
    ''' </summary>
    Public Property KomonsakiPermissionFlg As Boolean


    ''' <summary>
    ''' ユーザーフラグ
    ''' </summary>
    Public Property KomonsakiUserKbn As Boolean


    ''' <summary>
    ''' 計理システム区分
    ''' </summary>
    Public Property KeiriSystemKbn As String


End Class
