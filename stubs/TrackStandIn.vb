' Stand-in for the carrier's Track v10 SOAP service: answers from the shipments that the ship
' stand-in booked.
Imports System.Xml

Partial Public Class CarrierStandIn
    Private Function AnswerTrack(ByVal action As String, ByVal body As XmlElement) As Object
        Return Nothing
    End Function
End Class
