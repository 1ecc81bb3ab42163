' The library's example: it does the web API's part, binding the JSON body read from standard input
' to the model named by the argument, and answers with that model as indented JSON on standard output.
' Usage: echo '{"UserID":"u001"}' | dotnet run --project example -- UserModel

''' <summary>
''' Web API の呼び出し側の例
''' </summary>
Module Program

    ''' <summary>
    ''' 本文をモデルへ結び付け、そのモデルを返す
    ''' </summary>
    Sub Main(args As String())
        Dim modelType = GetType(ResultModel).Assembly.GetType(GetType(ResultModel).Namespace & "." & args(0), True)
        Dim model = JsonSerializer.Deserialize(Console.OpenStandardInput(), modelType)
        Dim options = New JsonSerializerOptions With {.WriteIndented = True, .Encoder = JavaScriptEncoder.Create(UnicodeRanges.All)}
        Console.WriteLine(JsonSerializer.Serialize(model, modelType, options))
    End Sub

End Module
