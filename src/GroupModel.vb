''' <summary>
''' グループモデル
''' </summary>
Public Class GroupModel

    ''' <summary>
    ''' グループID
    ''' </summary>
    Public Property GroupID As String

    ''' <summary>
    ''' グループ区分
    ''' </summary>
    Public Property GroupKbn As String

    ''' <summary>
    ''' グループ名
    ''' </summary>
    Public Property GroupName As String

End Class
