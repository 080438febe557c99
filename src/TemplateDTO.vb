''' <summary>
''' Plain data holder with five settable properties, four strings and one Boolean, and no validation
''' or logic.
''' </summary>
Public Class TemplateDTO
    Public Property CCOMPANY_ID As String
    Public Property CTEMPLATE_ID As String
    Public Property CTEMPLATE_DESC As String
    Public Property CTEMPLATE_BODY As String
    Public Property LHAVE_EMBEDDED As Boolean

End Class
