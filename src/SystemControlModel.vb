''' <summary>
''' システムコントロールマスタモデル
''' </summary>
Public Class SystemControlModel
    Inherits ResultModel


    ''' <summary>
    ''' サブシステムID
    ''' </summary>
    Public Property SubSystemID As String


    ''' <summary>
    ''' サブシステム名
    ''' </summary>
    Public Property SubSystemName As String


    ''' <summary>
    ''' システムユーザーライセンス数
    ''' </summary>
    Public Property LicenseCount As Integer


    ''' <summary>
    ''' 募集開始日
    ''' </summary>
    Public Property StartDate As DateTime


    ''' <summary>
    ''' 募集終了日
    ''' </summary>
    Public Property EndDate As DateTime


    ''' <summary>
    ''' フリーライセンスプランFlg
    ''' </summary>
    Public Property IsFreeLicense As Boolean
End Class
