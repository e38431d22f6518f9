Imports System.ServiceModel

Public Class CommonWCFSupport
    ''' <summary>
    ''' Created lazily by GetBindingInstance, then handed to every caller as the same object.
    ''' </summary>
    Private Shared myBinding As System.ServiceModel.WSHttpBinding
    Private Shared myEndpointAddress As System.ServiceModel.EndpointAddress

    Public Shared Function GetBindingInstance() As System.ServiceModel.WSHttpBinding
        If (myBinding Is Nothing) Then
            myBinding = New System.ServiceModel.WSHttpBinding()
        End If

        ' These security settings are reapplied on every call, so any change a caller made to the
        ' shared binding's security is overwritten the next time this runs.
        myBinding.Security.Mode = SecurityMode.Message
        myBinding.Security.Message.ClientCredentialType = MessageCredentialType.Windows
        myBinding.Security.Message.NegotiateServiceCredential = True
        myBinding.Security.Message.EstablishSecurityContext = True

        Return myBinding
    End Function

    Public Shared Function GetEndpointAddress() As System.ServiceModel.EndpointAddress
        If (myEndpointAddress Is Nothing) Then
            ' Built once from a fixed local address; every later call returns this same instance
            ' rather than building a new one.
            myEndpointAddress = New System.ServiceModel.EndpointAddress(New System.Uri("http://localhost:2026/POSServiceHost/POSService.svc"))
        End If
        Return myEndpointAddress
    End Function
End Class
