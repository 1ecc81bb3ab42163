''' <summary>
''' Web API と同じく JSON 本文をモデルへ結び付けるテスト
''' </summary>
Public Class ModelJsonTests

    ''' <summary>
    ''' 本文をモデルへ結び付けて返し、期待した各項目が返った本文に同じ値であることを確かめる
    ''' </summary>
    Private Shared Sub AssertAnswers(modelName As String, body As String, expected As String)
        ' Looks the model up by name in the namespace and assembly of ResultModel; passing True
        ' makes an unknown name throw instead of returning Nothing, so a misspelled model name in
        ' the test data fails the test.
        Dim modelType = GetType(ResultModel).Assembly.GetType(GetType(ResultModel).Namespace & "." & modelName, True)
        ' Round-trips the body: it is deserialized into the model, serialized back with default
        ' options (property names kept as declared, every public property written), and parsed
        ' into an object so values can be looked up by key.
        Dim answer = JsonNode.Parse(JsonSerializer.Serialize(JsonSerializer.Deserialize(body, modelType), modelType)).AsObject()
        ' Only the keys listed in the expected JSON are checked, so any other property in the
        ' answer is ignored.
        For Each item In JsonNode.Parse(expected).AsObject()
            ' DeepEquals compares values rather than text, so "件名" still matches though default
            ' serialization escapes non-ASCII; the message shows the returned value, or nothing
            ' when the key is absent.
            Assert.True(JsonNode.DeepEquals(item.Value, answer(item.Key)), $"{modelName}.{item.Key}: {answer(item.Key)?.ToJsonString()}")
        Next
    End Sub

    ''' <summary>
    ''' 各モデルの本文がそのまま返る
    ''' </summary>
    <Theory>
    <InlineData("UserModel", "{""UserID"":""u001"",""InternalID"":7,""AdminiPermission"":true,""ReturnCode"":""99"",""ReturnMessage"":""error""}")>
    <InlineData("MailModel", "{""MailFrom"":""a@example.com"",""MailTo"":""b@example.com"",""MailCC"":""c@example.com"",""Subject"":""件名"",""Content"":""本文""}")>
    <InlineData("OptionLicenseModel", "{""OptionLicenseID"":""O1"",""IsOptionLiscenseInfoDisplay"":true,""SortNumber"":3,""EndDate"":""2027-03-31T00:00:00"",""ReturnCode"":""10"",""ReturnMessage"":""warn""}")>
    <InlineData("SystemControlModel", "{""SubSystemID"":""S1"",""LicenseCount"":5,""StartDate"":""2026-04-01T00:00:00"",""IsFreeLicense"":true,""ReturnCode"":""01"",""ReturnMessage"":""ok""}")>
    <InlineData("TopMenuControlModel", "{""LoginGroupID"":""G01"",""TaniKbn"":""1"",""UseHojinMenu"":true,""Komonsakis"":[{""KomonsakiGroupID"":""K1"",""KomonsakiName"":""甲"",""KomonsakiNameRuby"":""こう"",""UseHojinMenu"":false,""UseKojinMenu"":true,""UseNenmatsuMenu"":false,""UseSozokuMenu"":false},{""KomonsakiGroupID"":""K2"",""KomonsakiName"":""乙"",""KomonsakiNameRuby"":""おつ"",""UseHojinMenu"":true,""UseKojinMenu"":false,""UseNenmatsuMenu"":true,""UseSozokuMenu"":true}],""ReturnCode"":""02"",""ReturnMessage"":""menu""}")>
    <InlineData("LoginModel", "{""AuthKey"":""key-1"",""GroupID"":""G01"",""GroupKbn"":""1"",""Groups"":[{""GroupID"":""G01"",""GroupKbn"":""1"",""GroupName"":""本部""},{""GroupID"":""G02"",""GroupKbn"":""2"",""GroupName"":""支店""}]}")>
    <InlineData("LicenseOverLogModel", "{""LicenseOverKbn"":1,""UserID"":""u001"",""LoginGroupID"":""G01"",""SubSystems"":[{""SubSystemID"":""S1"",""LicenseCount"":5,""UseCount"":6},{""SubSystemID"":""S2"",""LicenseCount"":3,""UseCount"":4}]}")>
    Public Sub BodyComesBackTheSame(modelName As String, body As String)
        ' The body is its own expectation, so each value must come back unchanged, e.g.
        ' "2027-03-31T00:00:00" must serialize to that exact string.
        AssertAnswers(modelName, body, body)
    End Sub

    ''' <summary>
    ''' 何も設定しない本文はモデル自身の初期値を読む
    ''' </summary>
    <Theory>
    <InlineData("TopMenuControlModel", "{}", "{""ReturnCode"":""00"",""ReturnMessage"":"""",""Komonsakis"":[]}")>
    <InlineData("LoginModel", "{""AuthKey"":""key-2""}", "{""ReturnCode"":""00"",""ReturnMessage"":"""",""Groups"":[]}")>
    <InlineData("LicenseOverLogModel", "{""UserID"":""u002"",""KomonsakiLicenseCount"":10}", "{""LicenseOverKbn"":0,""SubSystems"":[]}")>
    Public Sub EmptyBodyReadsDefaults(modelName As String, body As String, expected As String)
        ' Values given in the body, such as AuthKey, are left unchecked here.
        AssertAnswers(modelName, body, expected)
    End Sub

End Class
