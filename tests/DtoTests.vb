''' <summary>
''' Checks with xUnit the defaults of newly constructed DTOs and the declared types of their amount
''' and expiry properties.
''' </summary>
Public Class DtoTests
    <Fact>
    Public Sub UnfilledEmailResultReadsAsFailureWithoutMessage()
        Dim result As New EmailResultDTO()
        ' A result that was never filled reads as failure, because a Boolean starts as False.
        Assert.False(result.LSUCCESS)
        Assert.Null(result.CMESSAGE)
    End Sub

    <Fact>
    Public Sub DetailDefaultsAndMoneyIsExactDecimal()
        Assert.Null(New DetailDTO().CREQUEST_ID)
        Dim result As New DetailResultDTO()
        Assert.False(result.LTENANT)
        Assert.Equal(0, result.ITOTAL_PERSON)
        Assert.Equal(0D, result.NTOTAL_BOOKING_FEE)
        Assert.Equal(DateTime.MinValue, result.DUPDATE_DATE)
        result.NBOOKING_FEE = 0.1D
        result.NVAT_AMOUNT = 0.2D
        ' With Decimal, 0.1 + 0.2 equals 0.3 exactly, where Double arithmetic would not.
        Assert.Equal(Of Object)(0.3D, result.NBOOKING_FEE + result.NVAT_AMOUNT)
    End Sub

    <Fact>
    Public Sub PaymentAmountIsTextStartingAtZero()
        ' Because the comparison is made as Object, the test passes only if CAMOUNT is the string
        ' "0" and not a numeric zero.
        Assert.Equal(Of Object)("0", New paymentEmailDTO().CAMOUNT)
    End Sub

    <Fact>
    Public Sub RegistrationAndResetExpiryArePlainText()
        ' Reflection checks the declared property type, so both expiry values stay as unparsed
        ' strings.
        Assert.Equal(GetType(String), GetType(registrationEmailDTO).GetProperty("CEXPIRED_DATE").PropertyType)
        Assert.Equal(GetType(String), GetType(ResetPasswordDTO).GetProperty("CEXPIRED_DATE").PropertyType)
    End Sub

    <Fact>
    Public Sub TemplateStartsUnembeddedAndEmpty()
        Dim template As New TemplateDTO()
        Assert.False(template.LHAVE_EMBEDDED)
        Assert.Null(template.CTEMPLATE_BODY)
    End Sub
End Class
