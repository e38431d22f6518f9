' Loads sample client records into the search grid when the window opens, and handles dragging,
' minimizing and closing the same way PaymentReceiptWindow does. Callers can set FormType, but
' nothing in this class reads it.
Imports System.Windows.Controls.Primitives
Imports System.Windows.Input
Imports System.Windows
Imports System.Windows.Media.Animation


Partial Public Class SearchWindow

    ''' <summary>
    ''' This list is bound directly as the grid's ItemsSource. A plain List raises no change
    ''' notifications, so items added after loading do not show unless ItemsSource is reset.
    ''' </summary>
    Private DataCollection As New List(Of MyPOSLibrary.Client)

    Private Sub CommandBinding_Executed(ByVal sender As Object, ByVal e As ExecutedRoutedEventArgs)
        MessageBox.Show(String.Format("Command: {0}" & vbCrLf & "Parameter: {1}" & vbCrLf & "Source: {2}" & vbCrLf & "Original Source: {3}", e.Command, e.Parameter, e.Source, e.OriginalSource), e.RoutedEvent.Name)
        ' Marking the event handled stops the routed command from reaching outer command bindings
        ' once the details box is shown.
        e.Handled = True
    End Sub

    Public Property FormType As MyPOSLibrary.FormsList = Nothing


    Private Sub SearchWindow_Loaded(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles Me.Loaded

        ' The bounds are inclusive, so 0 To 100 adds 101 identical clients.
        For index = 0 To 100

            Dim c As New MyPOSLibrary.Client
            c.Name = "Sample Client"
            c.Address = "CBD"
            c.ContactPerson = "Sample Contact"
            c.Creditlimit = 10000
            c.Email = "client@mail.example"
            c.MobileNo = "5550100000"
            DataCollection.Add(c)
        Next
        SearchDataGrid.ItemsSource = DataCollection

    End Sub

    Private Sub SearchWindow_MouseDown(ByVal sender As Object, ByVal e As Input.MouseButtonEventArgs) Handles Me.MouseDown
        If e.ChangedButton = System.Windows.Input.MouseButton.Left Then
            Me.DragMove()
        End If
    End Sub


    Private Sub CloseButton_Click(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub MinimizeButton_Click(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles MinimizeButton.Click
        Me.WindowState = Windows.WindowState.Minimized
    End Sub
End Class
