''' <summary>
''' Lets the user close or minimise the window and drag it with the left mouse button wherever
''' MouseDown reaches the window. The login button opens a new MainWindow only when LoginValidation
''' returns True, and that window is shown before this one is closed, so one window stays open
''' across the switch.
''' </summary>
Public Class LoginWindow
    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub MinimizeButton_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles MinimizeButton.Click
        Me.WindowState = Windows.WindowState.Minimized
    End Sub

    Private Sub LoginWindow_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Input.MouseButtonEventArgs) Handles MyBase.MouseDown
        If e.ChangedButton = System.Windows.Input.MouseButton.Left Then
            Me.DragMove()
        End If
    End Sub

    Private Function LoginValidation() As Boolean
        Return True
    End Function

    Private Sub LoginButton_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles LoginButton.Click

        If LoginValidation() = False Then Exit Sub

        Dim MainWindowForm As New MainWindow
        MainWindowForm.Show()
        Me.Close()

    End Sub
End Class
