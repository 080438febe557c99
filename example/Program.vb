''' <summary>
''' Builds one sample of each email, booking-detail, payment, registration, reset-password and
''' template DTO, then prints each one's type name followed by its JSON form.
''' </summary>
Module Program
    Sub Main()
        Dim detail As New DetailResultDTO With {.CBOOKING_NO = "BK-001", .CGUEST_NAME = "Ana", .NBOOKING_FEE = 100D, .NVAT_AMOUNT = 11D}
        ' The total is filled in by hand as fee plus VAT, 100 + 11 = 111, which matches the "111"
        ' text amount on the payment sample.
        detail.NTOTAL_BOOKING_FEE = detail.NBOOKING_FEE + detail.NVAT_AMOUNT
        Dim values As Object() = {
            New EmailDTO With {.EMAIL_FROM = "desk@example.com", .EMAIL_TO = "ana@example.com", .EMAIL_SUBJECT = "Your booking"},
            New EmailResultDTO With {.LSUCCESS = True, .CMESSAGE = "Sent"},
            New DetailDTO With {.CREQUEST_ID = "REQ-1"},
            detail,
            New paymentEmailDTO With {.CCOMPANY_ID = "C1", .CONLINE_BOOKING_CODE = "BK-001", .CAMOUNT = "111"},
            New registrationEmailDTO With {.CMEMBER_EMAIL = "ana@example.com", .CREG_ID = "R1", .CEXPIRED_DATE = "2026-12-31"},
            New ResetPasswordDTO With {.CMEMBER_EMAIL = "ana@example.com", .CGUID = "G1", .CEXPIRED_DATE = "2026-12-31"},
            New TemplateDTO With {.CTEMPLATE_ID = "T1", .CTEMPLATE_BODY = "Hello {name}"}
        }
        For Each value In values
            ' Passing the runtime type makes the serializer write each concrete DTO's own
            ' properties.
            Console.WriteLine(value.GetType().Name & " " & JsonSerializer.Serialize(value, value.GetType()))
        Next
    End Sub
End Module
