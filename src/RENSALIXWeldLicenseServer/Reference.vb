' Defines a SOAP client proxy for a license service. A caller creates a LicenseManagerSoapClient
' and calls GetLicense with a secret and an id. That overload packs them into a GetLicenseRequest
' whose body is a GetLicenseRequestBody, sends it over the ClientBase channel, and returns the
' string found in GetLicenseResponse.Body. GetUtcDate goes straight to the channel and returns the
' service's date. The message and data contract attributes fix element names, namespaces and
' member order on the wire, so they must stay in step with the service.
Namespace RENSALIXWeldLicenseServer

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetLicenseRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLicense", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SelriLia.RENSALIXWeldLicenseServer.GetLicenseRequestBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As SelriLia.RENSALIXWeldLicenseServer.GetLicenseRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetLicenseRequestBody

        ''' <summary>
        ''' EmitDefaultValue false leaves a Nothing secret or id out of the message instead of
        ''' sending an empty element. Order puts secret before id in the serialized body.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public secret As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public id As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal secret As String, ByVal id As String)
            MyBase.New
            Me.secret = secret
            Me.id = id
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetLicenseResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLicenseResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SelriLia.RENSALIXWeldLicenseServer.GetLicenseResponseBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As SelriLia.RENSALIXWeldLicenseServer.GetLicenseResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetLicenseResponseBody

        ''' <summary>
        ''' The string overload of GetLicense reads this field back. When the response omits it,
        ''' deserialization leaves it Nothing, and that Nothing is what the caller receives.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetLicenseResult As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetLicenseResult As String)
            MyBase.New
            Me.GetLicenseResult = GetLicenseResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class LicenseManagerSoapClient
        Inherits System.ServiceModel.ClientBase(Of SelriLia.RENSALIXWeldLicenseServer.LicenseManagerSoap)
        Implements SelriLia.RENSALIXWeldLicenseServer.LicenseManagerSoap

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Each constructor passes straight to ClientBase. The options are a configuration endpoint
        ''' name, that name with a remote address overriding the configured one, or an explicit
        ''' binding and address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLicense(ByVal request As SelriLia.RENSALIXWeldLicenseServer.GetLicenseRequest) As SelriLia.RENSALIXWeldLicenseServer.GetLicenseResponse Implements SelriLia.RENSALIXWeldLicenseServer.LicenseManagerSoap.GetLicense
            ' Forwards the typed message unchanged to the channel, so faults and communication
            ' errors from the service surface here as exceptions.
            Return MyBase.Channel.GetLicense(request)
        End Function

        Public Function GetLicense(ByVal secret As String, ByVal id As String) As String
            Dim inValue As SelriLia.RENSALIXWeldLicenseServer.GetLicenseRequest = New SelriLia.RENSALIXWeldLicenseServer.GetLicenseRequest()
            inValue.Body = New SelriLia.RENSALIXWeldLicenseServer.GetLicenseRequestBody()
            inValue.Body.secret = secret
            inValue.Body.id = id
            ' Casting Me to the service interface routes the call through the explicit
            ' implementation above, so both overloads share one send path. If the response arrives
            ' without a body, reading retVal.Body.GetLicenseResult raises a
            ' NullReferenceException.
            Dim retVal As SelriLia.RENSALIXWeldLicenseServer.GetLicenseResponse = CType(Me,SelriLia.RENSALIXWeldLicenseServer.LicenseManagerSoap).GetLicense(inValue)
            Return retVal.Body.GetLicenseResult
        End Function

        ''' <summary>
        ''' Takes no arguments and builds no request body; it returns the channel's Date result
        ''' directly.
        ''' </summary>
        Public Function GetUtcDate() As Date Implements SelriLia.RENSALIXWeldLicenseServer.LicenseManagerSoap.GetUtcDate
            Return MyBase.Channel.GetUtcDate
        End Function
    End Class
End Namespace
