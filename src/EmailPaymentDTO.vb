''' <summary>
''' Three email-parameter carriers with no logic and no shared base type; the registration and reset
''' classes each declare the same company, URL, member and expiry fields independently.
''' </summary>
Public Class paymentEmailDTO
    Public Property CURL_JOKUL As String
    Public Property CCOMPANY_ID As String
    Public Property CDRIVING_RANGE_CODE As String
    Public Property CAGENT_CODE As String
    Public Property CLANGUAGE_ID As String
    Public Property CONLINE_BOOKING_CODE As String
    Public Property CMEMBER_ID As String
    Public Property CGUID As String
    ''' <summary>
    ''' The only initialized property, and it is the String "0" rather than a number, so callers get
    ''' text even when it is never set.
    ''' </summary>
    Public Property CAMOUNT As String = "0"
End Class

Public Class registrationEmailDTO
    Public Property CCOMPANY_ID As String
    Public Property CBASE_URL As String
    Public Property CMEMBER_EMAIL As String
    Public Property CMEMBER_NAME As String
    Public Property CREG_ID As String
    Public Property CEXPIRED_DATE As String
End Class

Public Class ResetPasswordDTO
    Public Property CCOMPANY_ID As String
    Public Property CBASE_URL As String
    Public Property CGUID As String
    Public Property CMEMBER_EMAIL As String
    Public Property CMEMBER_NAME As String
    Public Property CEXPIRED_DATE As String
End Class
