Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace GenerateAWBNo

    ''' <summary>
    ''' The Ship v17 SOAP client, in the form of TrackAWBNo.TrackService, with the one call that
    ''' FedxShip makes. Its address comes from the Fedx_GenerateAWBNo_ShipService setting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ShipServiceSoapBinding", [Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ShipService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' The address is read from the application settings once, when the instance is built;
        ''' changing the setting later does not move an existing client, but assigning Url does.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = Global.Fedx.My.MySettings.Default.Fedx_GenerateAWBNo_ShipService
        End Sub

        ''' <summary>
        ''' The action URI becomes the SOAPAction header, and with literal, bare style the request
        ''' object itself is the body element, so the reply must arrive as a ProcessShipmentReply
        ''' element in the same namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/ship/v17/processShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function processShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> ByVal ProcessShipmentRequest As ProcessShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("ProcessShipmentReply", [Namespace]:="http://fedex.com/ws/ship/v17")> ProcessShipmentReply
            ' Invoke blocks until the reply arrives and looks this method up by the name passed,
            ' so the string must match the function name; a SOAP fault is thrown as an exception
            ' here.
            Dim results() As Object = Me.Invoke("processShipment", New Object() {ProcessShipmentRequest})
            ' With no out parameters, the array holds just the deserialized reply.
            Return CType(results(0), ProcessShipmentReply)
        End Function
    End Class

End Namespace
