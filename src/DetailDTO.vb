''' <summary>
''' Carries one request ID string, which is Nothing until assigned.
''' </summary>
Public Class DetailDTO
    Public Property CREQUEST_ID As String
End Class
