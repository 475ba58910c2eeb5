''' <summary>
''' Holds SMTP and IMAP mail account settings; the Serializable attribute lets binary or SOAP
''' formatters serialize the whole object.
''' </summary>
<Serializable>
Public Class ClsMailSettings
    Public Property SMTPMailServer As String
    Public Property IMAPMailServer As String
    ''' <summary>
    ''' Both port numbers are kept as text, not integers.
    ''' </summary>
    Public Property SMTPOutPortNo As String
    Public Property IMAPInPortNo As String
    Public Property DisplayName As String
    Public Property MailAddress As String
    Public Property UserID As String
    Public Property Password As String
    Public Property IMAPSSLMode As Boolean
    Public Property SMTPSSLMode As Boolean
End Class
