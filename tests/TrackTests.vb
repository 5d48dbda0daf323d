Imports System.Text
Imports System.Threading
Imports Fedx.AWBGenerationCommonFedx
Imports Fedx.TrackAWBNo
Imports Xunit

Public Class TrackTests

    ''' <summary>
    ''' The master AWB number of a two-piece shipment booked through FedxShip.
    ''' </summary>
    Private Shared Function BookedNumber() As String
        StandIn()
        Dim shipment As AWBGenerationCommon = NewShipment(2)
        Dim generator As New Fedx.FedxAWBGeneration()
        generator.FedxShip(shipment)
        Return shipment.AWBNo
    End Function

    Private Shared Function Credential() As WebAuthenticationDetail
        ' These match the key, password, account and meter numbers that NewShipment books with.
        Return New WebAuthenticationDetail With {.UserCredential = New WebAuthenticationCredential With {.Key = "key", .Password = "password"}}
    End Function

    Private Shared Function Client() As ClientDetail
        Return New ClientDetail With {.AccountNumber = "510087020", .MeterNumber = "118785166"}
    End Function

    ''' <summary>
    ''' Builds one selection detail per number, in argument order, each typed as a tracking number
    ''' or door tag. The tests read CompletedTrackDetails by the same index.
    ''' </summary>
    Private Shared Function TrackRequestFor(ParamArray numbers As String()) As TrackRequest
        Return New TrackRequest With {
            .WebAuthenticationDetail = Credential(), .ClientDetail = Client(), .Version = New VersionId(),
            .SelectionDetails = numbers.Select(Function(n) New TrackSelectionDetail With {
                .PackageIdentifier = New TrackPackageIdentifier With {.Type = TrackIdentifierType.TRACKING_NUMBER_OR_DOORTAG, .Value = n}}).ToArray()}
    End Function

    <Fact>
    Public Sub Track_GivesTheBookedStatusAndAddresses_AndNotesAnUnknownNumber()
        Dim number As String = BookedNumber()

        ' A booked number and an unknown one are sent together. The overall severity must still be
        ' SUCCESS, with the unknown number reported only in its own detail's notification.
        Dim reply As TrackReply = New TrackService().track(TrackRequestFor(number, "999999999999"))

        Assert.Equal(NotificationSeverityType.SUCCESS, reply.HighestSeverity)
        Dim booked As TrackDetail = reply.CompletedTrackDetails(0).TrackDetails(0)
        Assert.Equal(number, booked.TrackingNumber)
        Assert.Equal("OC", booked.StatusDetail.Code)
        Assert.Equal("Mumbai", booked.ShipperAddress.City)
        Assert.Equal({"200 Park Avenue"}, booked.DestinationAddress.StreetLines)
        Assert.Equal(ServiceType.FEDEX_EXPRESS_SAVER, booked.Service.Type)
        ' The master is piece "1" of "2" in the two-piece booking.
        Assert.Equal("1", booked.PackageSequenceNumber)
        Assert.Equal("2", booked.PackageCount)
        Dim unknown As TrackDetail = reply.CompletedTrackDetails(1).TrackDetails(0)
        Assert.Equal(NotificationSeverityType.ERROR, unknown.Notification.Severity)
        Assert.Contains("999999999999", unknown.Notification.Message)
    End Sub

    <Fact>
    Public Sub Letter_NamesTheTrackingNumber()
        Dim number As String = BookedNumber()

        ' The letter comes back as bytes. It is decoded as UTF-8 before searching for the tracking
        ' number.
        Dim reply As SignatureProofOfDeliveryLetterReply = New TrackService().retrieveSignatureProofOfDeliveryLetter(New SignatureProofOfDeliveryLetterRequest With {
            .WebAuthenticationDetail = Credential(), .ClientDetail = Client(), .Version = New VersionId(),
            .QualifiedTrackingNumber = New QualifiedTrackingNumber With {.TrackingNumber = number}})

        Assert.Equal(NotificationSeverityType.SUCCESS, reply.HighestSeverity)
        Assert.Contains("Tracking number: " & number, Encoding.UTF8.GetString(reply.Letter))
    End Sub

    <Fact>
    Public Sub Fax_GivesAConfirmationNumber()
        Dim number As String = BookedNumber()

        ' Only the presence of a fax confirmation number is checked, not its value.
        Dim reply As SignatureProofOfDeliveryFaxReply = New TrackService().sendSignatureProofOfDeliveryFax(New SignatureProofOfDeliveryFaxRequest With {
            .WebAuthenticationDetail = Credential(), .ClientDetail = Client(), .Version = New VersionId(),
            .QualifiedTrackingNumber = New QualifiedTrackingNumber With {.TrackingNumber = number},
            .FaxRecipient = New ContactAndAddress With {.Contact = New Contact With {.PersonName = "John Smith", .FaxNumber = "2125550199"}}})

        Assert.Equal(NotificationSeverityType.SUCCESS, reply.HighestSeverity)
        Assert.False(String.IsNullOrEmpty(reply.FaxConfirmationNumber))
    End Sub

    <Fact>
    Public Sub Notifications_ReturnThePackage()
        Dim number As String = BookedNumber()

        ' Single fails unless exactly one package comes back. The request names no events, yet the
        ' reply must list ON_EXCEPTION then ON_DELIVERY, in that order.
        Dim reply As SendNotificationsReply = New TrackService().sendNotifications(New SendNotificationsRequest With {
            .WebAuthenticationDetail = Credential(), .ClientDetail = Client(), .Version = New VersionId(), .TrackingNumber = number,
            .NotificationDetail = New EMailNotificationDetail With {.Recipients = {New EMailNotificationRecipient With {.EMailAddress = "john@example.com"}}}})

        Assert.Equal(NotificationSeverityType.SUCCESS, reply.HighestSeverity)
        Assert.Equal(number, reply.Packages.Single().TrackingNumber)
        Assert.Equal("New York", reply.Packages.Single().Destination.City)
        Assert.Equal({EMailNotificationEventType.ON_EXCEPTION, EMailNotificationEventType.ON_DELIVERY}, reply.Packages.Single().RecipientDetails)
    End Sub

    <Fact>
    Public Sub TrackAsync_RaisesTrackCompletedWithTheReply()
        Dim number As String = BookedNumber()
        Dim service As New TrackService()
        Dim completed As trackCompletedEventArgs = Nothing
        ' trackAsync returns without waiting for the reply. The handler stores the event args
        ' before setting the event, so completed is assigned once WaitOne returns True. The
        ' 30-second limit makes the test fail instead of hanging if the event never fires.
        Dim done As New ManualResetEvent(False)
        AddHandler service.trackCompleted, Sub(sender, e)
                                               completed = e
                                               done.Set()
                                           End Sub

        service.trackAsync(TrackRequestFor(number))

        Assert.True(done.WaitOne(TimeSpan.FromSeconds(30)))
        ' A null Error means the call succeeded, and Result then holds the TrackReply.
        Assert.Null(completed.Error)
        Assert.Equal(number, completed.Result.CompletedTrackDetails(0).TrackDetails(0).TrackingNumber)
    End Sub
End Class
