Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace RENSALIXWeldLicenseServer
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RENSALIXWeldLicenseServer.LicenseManagerSoap")>  _
    Public Interface LicenseManagerSoap
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetLicense", ReplyAction:="*")>  _
        Function GetLicense(ByVal request As GetLicenseRequest) As GetLicenseResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetUtcDate", ReplyAction:="*")>  _
        Function GetUtcDate() As Date
    End Interface
    
End Namespace
