''' <summary>
''' レスポンス結果定型クラス
''' </summary>
Public Class ResultModel

    ''' <summary>
    ''' リターンコード
    ''' </summary>
    Public Property ReturnCode As String = "00"

    ''' <summary>
    ''' リターンメッセージ
    ''' </summary>
    Public Property ReturnMessage As String = String.Empty

End Class
