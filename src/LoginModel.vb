''' <summary>
''' ログインレスポンスクラス
''' </summary>
Public Class LoginModel
    Inherits ResultModel

    ''' <summary>
    ''' 認証キー
    ''' </summary>
    Public Property AuthKey As String

    ''' <summary>
    ''' グループID
    ''' </summary>
    Public Property GroupID As String

    ''' <summary>
    ''' グループ区分
    ''' </summary>
    Public Property GroupKbn As String

    ''' <summary>
    ''' グループレベル(表示用プロパティ追加)
    ''' </summary>
    Public Property Groups As New List(Of GroupModel)

End Class
