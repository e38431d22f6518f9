' On load, gets a WCF binding and endpoint address from the shared CommonWCFSupport helpers into
' locals, without creating a client from them.
Imports System.Windows.Controls.Primitives
Imports System.Windows
Imports System.Windows.Media.Animation


Partial Public Class TestWindow


    Private Sub TestWindow_Loaded(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles MyBase.Loaded
        Dim binding As ServiceModel.WSHttpBinding = CommonWCFSupport.GetBindingInstance()
        Dim address As ServiceModel.EndpointAddress = CommonWCFSupport.GetEndpointAddress()


    End Sub
End Class
