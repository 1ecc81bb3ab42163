''' <summary>
''' ライセンスオーバー区分
''' </summary>
Public Enum LicenseOverEnum

    ''' <summary>
    ''' ライセンスオーバーなし
    ''' </summary>
    None

    ''' <summary>
    ''' サブシステムのユーザーライセンスオーバー
    ''' </summary>
    SubSystem

    ''' <summary>
    ''' 顧問先ユーザーライセンスオーバー
    ''' </summary>
    Komonsaki

End Enum
