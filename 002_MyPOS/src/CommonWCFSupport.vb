Imports System.ServiceModel
Imports System.ServiceModel.Channels

Public Class CommonWCFSupport
    Private Shared myBinding As Object
    Private Shared myEndpointAddress As Object

    Public Shared Function GetBindingInstance() As System.ServiceModel.WSHttpBinding
        If (myBinding Is Nothing) Then
            myBinding = New System.ServiceModel.WSHttpBinding()
        End If

        myBinding.Security.Mode = BasicHttpSecurityMode.Message
        myBinding.Security.Message.ClientCredentialType = MessageCredentialType.Windows
        myBinding.Security.Message.NegotiateServiceCredential = True
        myBinding.Security.Message.EstablishSecurityContext = True

        Return CType(myBinding, System.ServiceModel.WSHttpBinding)
    End Function

    Public Shared Function GetEndpointAddress() As System.ServiceModel.EndpointAddress
        If (myEndpointAddress Is Nothing) Then
            myEndpointAddress = New System.ServiceModel.EndpointAddress(New System.Uri("http://localhost:2026/POSServiceHost/POSService.svc"), New System.ServiceModel.Channels.AddressHeader(-1) {})
        End If
        Return CType(myEndpointAddress, System.ServiceModel.EndpointAddress)
    End Function
End Class
