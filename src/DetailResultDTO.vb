''' <summary>
''' Flat record of one detail row with no logic: each property holds what a caller assigns, and
''' unset ones keep their language defaults (Nothing, False, 0 or DateTime.MinValue).
''' </summary>
Public Class DetailResultDTO
    Public Property CPROPERTY_ID As String
    Public Property CTRANSACTION_CODE As String
    ''' <summary>
    ''' Dates and times here are strings, so their format is whatever the producer writes; only
    ''' DUPDATE_DATE and DCREATE_DATE are typed as DateTime.
    ''' </summary>
    Public Property CREFERENCE_DATE As String
    Public Property CBOOKING_NO As String
    Public Property LTENANT As Boolean
    Public Property CTENANT_ID As String
    Public Property CCUSTOMER_NAME As String
    Public Property CUNIT_ID As String
    Public Property CGUEST_NAME As String
    Public Property CGUEST_PHONE_NO As String
    Public Property CGUEST_ADDRESS As String
    Public Property CGUEST_CITY As String
    Public Property CGUEST_ZIP_CODE As String
    Public Property CBOOKING_EMAIL_ADDRESS As String
    Public Property CBOOKED_BY As String
    Public Property CFACILITY_CODE As String
    Public Property CFACILITY_NAME As String
    Public Property CVENUE_CODE As String
    Public Property CVENUE_NAME As String
    Public Property CBOOKING_DATE As String
    ''' <summary>
    ''' Both counts default to 0, and nothing here compares ITOTAL_PERSON against IMAX_PERSON.
    ''' </summary>
    Public Property ITOTAL_PERSON As Integer
    Public Property IMAX_PERSON As Integer
    Public Property CPAYMENT_TYPE As String
    Public Property CPAYMENT_TYPE_DESC As String
    ''' <summary>
    ''' Amounts are Decimal; NTOTAL_BOOKING_FEE is stored as given and is not derived from
    ''' NBOOKING_FEE and NVAT_AMOUNT in this class.
    ''' </summary>
    Public Property NBOOKING_FEE As Decimal
    Public Property NVAT_AMOUNT As Decimal
    Public Property NTOTAL_BOOKING_FEE As Decimal
    Public Property CVA_CODE As String
    Public Property CCHECK_IN_DATE As String
    Public Property CCHECK_IN_TIME As String
    Public Property CCHECK_IN_BY As String
    ''' <summary>
    ''' Each status code has a separate _DESC text property, and nothing here keeps a code and its
    ''' description in step.
    ''' </summary>
    Public Property CBOOKING_STATUS As String
    Public Property CBOOKING_STATUS_DESC As String
    Public Property CPAYMENT_STATUS As String
    Public Property CPAYMENT_STATUS_DESC As String
    Public Property CTRANSACTION_STATUS As String
    Public Property CCANCEL_REASON As String
    Public Property CDESCRIPTION As String
    Public Property LPAYMENT_FOR_TENANT As Boolean
    Public Property CUPDATE_BY As String
    Public Property DUPDATE_DATE As DateTime
    Public Property CCREATE_BY As String
    Public Property DCREATE_DATE As DateTime
    Public Property CBOOKING_TIME As String
    Public Property CCHECKOUT_URL As String
    Public Property CEXPIRED_DATETIME As String

End Class
