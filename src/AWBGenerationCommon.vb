Namespace AWBGenerationCommonFedx

    ''' <summary>
    ''' The shipment record that FedxShip reads and writes back: the caller fills the account,
    ''' parties, weight, value and references, and FedxShip sets AWBNo, AllAWBNo and ErrorMsg.
    ''' Each member has the type of the request property it is copied into; strings start as "".
    ''' </summary>
    Public Class AWBGenerationCommon
        ''' <summary>
        ''' Program also reuses this, with TestPassword, as the credential of its track request.
        ''' </summary>
        Public Property TestKey As String = ""
        Public Property TestPassword As String = ""
        ''' <summary>
        ''' AccountNumber and MeterNumber are reused in the track request's ClientDetail.
        ''' </summary>
        Public Property AccountNumber As String = ""
        Public Property MeterNumber As String = ""
        Public Property PayorCountryCode As String = ""
        Public Property DeliveryNoteId As String = ""
        ''' <summary>
        ''' Date cannot start as ""; left unset it holds Date.MinValue, so callers set it, as
        ''' Program does with Date.Now.
        ''' </summary>
        Public Property ShipTimestamp As Date
        ''' <summary>
        ''' A string such as "2", unlike the Decimal ItemWeight that follows.
        ''' </summary>
        Public Property NumberOfPieces As String = ""
        Public Property ItemWeight As Decimal
        Public Property SenderPersonName As String = ""
        Public Property SenderCompanyName As String = ""
        Public Property SenderPhoneNumber As String = ""
        Public Property SenderStreetLines As String = ""
        Public Property SenderCity As String = ""
        Public Property SenderStateOrProvinceCode As String = ""
        Public Property SenderPostalCode As String = ""
        Public Property SenderCountryCode As String = ""
        Public Property SenderCountryName As String = ""
        Public Property RecipientPersonName As String = ""
        Public Property RecipientCompanyName As String = ""
        Public Property RecipientPhoneNumber As String = ""
        Public Property RecipientStreetLines As String = ""
        Public Property RecipientCity As String = ""
        Public Property RecipientStateOrProvinceCode As String = ""
        Public Property RecipientPostalCode As String = ""
        Public Property RecipientCountryCode As String = ""
        Public Property RecipientCountryName As String = ""
        ''' <summary>
        ''' RecipientResidential and RecipientResidentialSpecified both start False.
        ''' </summary>
        Public Property RecipientResidential As Boolean
        Public Property RecipientResidentialSpecified As Boolean
        ''' <summary>
        ''' Starts False, while CODRemittName stays "".
        ''' </summary>
        Public Property isCodShipment As Boolean
        Public Property CODRemittName As String = ""
        Public Property CustomValueAmount As Decimal
        Public Property CustomValueCurrency As String = ""
        Public Property CustomerReferenceNo As String = ""
        ''' <summary>
        ''' Program also uses this value as the label folder name under FilePath\FEDEX.
        ''' </summary>
        Public Property CustomsClearanceCustomerReferenceNo As String = ""
        Public Property FilePath As String = ""
        ''' <summary>
        ''' The three outputs start as "", so a caller can test AWBNo = "" to see that no number was
        ''' set, as Program does.
        ''' </summary>
        Public Property AWBNo As String = ""
        Public Property AllAWBNo As String = ""
        Public Property ErrorMsg As String = ""
    End Class

End Namespace
