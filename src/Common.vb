''' <summary>
''' Holds one email request's addressing, subject, body and several ID strings as plain
''' auto-properties with no checks, so every property is Nothing until a caller assigns it.
''' </summary>
Public Class EmailDTO
    Public Property USER_NAME As String
    Public Property EMAIL_ID As String
    Public Property EMAIL_FROM As String
    Public Property EMAIL_TO As String
    Public Property EMAIL_CC As String
    Public Property EMAIL_SUBJECT As String
    Public Property EMAIL_BODY As String

    Public Property COMPANY_ID As String
    Public Property USER_ID As String
    Public Property PROGRAM_ID As String
    Public Property SMTP_ID As String
    Public Property EMAIL_TEMPLATE_ID As String
End Class

Public Class EmailResultDTO
    ''' <summary>
    ''' Starts as False until a caller assigns it.
    ''' </summary>
    Public Property LSUCCESS As Boolean
    Public Property CMESSAGE As String
End Class
