''' <summary>
''' ライセンスオーバー時ログモデル
''' </summary>
Public Class LicenseOverLogModel

    ''' <summary>初期化処理</summary>
    Public Sub New()
        ' A new log starts with the license-over kind set to None, so it records no overage until
        ' a caller assigns a specific kind.
        Me.LicenseOverKbn = LicenseOverEnum.None
        ' The subsystem list starts empty rather than Nothing, so callers can add subsystem
        ' entries right away, while the ID strings stay Nothing until they are set.
        Me.SubSystems = New List(Of LicenseOverSubSystem)
    End Sub

    ''' <summary>ライセンスオーバー区分</summary>
    Public Property LicenseOverKbn As LicenseOverEnum
    ''' <summary>ログインしたグループID</summary>
    Public Property LoginGroupID As String
    ''' <summary>ログインしたユーザー名</summary>
    Public Property UserID As String
    ''' <summary>サブシステム一覧</summary>
    Public Property SubSystems As List(Of LicenseOverSubSystem)
    ''' <summary>顧問先ユーザーライセンス数</summary>
    Public Property KomonsakiLicenseCount As Integer
    ''' <summary>顧問先ユーザー使用数</summary>
    Public Property KomonsakiUseCount As Integer

End Class

''' <summary>
''' サブシステムライセンスオーバークラス
''' </summary>
Public Class LicenseOverSubSystem
    ''' <summary>サブシステムID</summary>
    Public Property SubSystemID As String
    ''' <summary>ユーザーライセンス数</summary>
    Public Property LicenseCount As Integer
    ''' <summary>ユーザー使用数</summary>
    Public Property UseCount As Integer
End Class
