''' <summary>
''' オプションライセンスマスタモデル
''' </summary>
Public Class OptionLicenseModel
    Inherits ResultModel


    ''' <summary>
    ''' サブシステムID
    ''' </summary>
    Public Property SubSystemID As String


    ''' <summary>
    ''' オプションライセンスID
    ''' </summary>
    Public Property OptionLicenseID As String


    ''' <summary>
    ''' サブシステム名
    ''' </summary>
    Public Property SubSystemName As String


    ''' <summary>
    ''' サブシステム表示順
    ''' </summary>
    Public Property SubSystemSortNumber As Integer


    ''' <summary>
    ''' オプションライセンス名
    ''' </summary>
    Public Property OptionLicenseName As String


    ''' <summary>
    ''' バージョン情報表示可否フラグ
    ''' </summary>
    Public Property IsVersionInfoDisplay As Boolean


    ''' <summary>
    ''' オプションライセンス表示フラグ
    ''' </summary>
    Public Property IsOptionLiscenseInfoDisplay As Boolean


    ''' <summary>
    ''' 表示順
    ''' </summary>
    Public Property SortNumber As Integer


    ''' <summary>
    ''' 募集開始日
    ''' </summary>
    Public Property StartDate As DateTime


    ''' <summary>
    ''' 募集終了日
    ''' </summary>
    Public Property EndDate As DateTime

End Class
