''' <summary>
''' Turns clicks on its four buttons into four parameterless events of its own, so a host can react
''' through Handles or AddHandler without reaching the buttons. Each click raises its event once
''' with no data, and with no subscriber RaiseEvent does nothing.
''' </summary>
Public Class SidePanel
    Public Event FindButtonClickEvent()

    Public Event SaveButtonClickEvent()

    Public Event PrintButtonClickEvent()

    Public Event CancelButtonClickEvent()

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles CancelButton.Click
        RaiseEvent CancelButtonClickEvent()
    End Sub

    Private Sub FindButton_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles FindButton.Click
        RaiseEvent FindButtonClickEvent()
    End Sub

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles PrintButton.Click
        RaiseEvent PrintButtonClickEvent()
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles SaveButton.Click
        RaiseEvent SaveButtonClickEvent()
    End Sub
End Class
