''' <summary>
''' メールモデル
''' </summary>
Public Class MailModel


    ''' <summary>
    ''' メールFrom
    ''' </summary>
    Public Property MailFrom As String


    ''' <summary>
    ''' メールTo
    ''' </summary>
    Public Property MailTo As String


    ''' <summary>
    ''' メールCC
    ''' </summary>
    Public Property MailCC As String


    ''' <summary>
    ''' Subject
    ''' </summary>
    Public Property Subject As String


    ''' <summary>
    ''' 本文
    ''' </summary>
    Public Property Content As String


End Class
