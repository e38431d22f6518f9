' Code-behind for a window reused for two screens. The constructor sets the heading from the
' FormsList value it is given, and the mouse and button handlers let the user drag, minimize or
' close the window.
Imports System.Windows.Controls.Primitives
Imports System.Windows.Input
Imports System.Windows
Imports System.Windows.Media.Animation


Partial Public Class PaymentReceiptWindow

    Private Sub CloseButton_Click(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub MinimizeButton_Click(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles MinimizeButton.Click
        Me.WindowState = Windows.WindowState.Minimized
    End Sub

    ''' <summary>
    ''' DragMove is only called for the left button because it throws when the left button is not
    ''' held down.
    ''' </summary>
    Private Sub PaymentReceiptWindow_MouseDown(ByVal sender As Object, ByVal e As Input.MouseButtonEventArgs) Handles Me.MouseDown
        If e.ChangedButton = System.Windows.Input.MouseButton.Left Then
            Me.DragMove()
        End If
    End Sub

    Public Sub New(ByVal FormType As MyPOSLibrary.FormsList)

        ' This call is required by the designer.
        InitializeComponent()
        ' Any FormsList value other than Receipt, including a new one, falls through to the
        ' Payment heading.
        If FormType = MyPOSLibrary.FormsList.Receipt Then
            ModuleNameRun.Text = "Receipt"
        Else
            ModuleNameRun.Text = "Payment"
        End If
        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
