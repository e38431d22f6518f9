''' <summary>
''' Handles the sales bill window's behaviour. Clicking the other-charges label swaps the remarks
''' panel for the tax and discount grid and panel, and OK or Cancel restores the remarks panel.
''' Close, minimize and dragging with the left mouse button are also handled, and nothing extra runs
''' after InitializeComponent.
''' </summary>
Public Class SalesBillWindow
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub CloseButton_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub MinimizeButton_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles MinimizeButton.Click
        Me.WindowState = Windows.WindowState.Minimized
    End Sub

    ''' <summary>
    ''' OK and Cancel both run this handler, so each one only undoes the swap made by the
    ''' other-charges click.
    ''' </summary>
    Private Sub CancelButton_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles CancelButton.Click, OKButton.Click
        RemarksStackPanel.Visibility = Windows.Visibility.Visible
        TaxDiscountDataGrid.Visibility = Windows.Visibility.Collapsed
        TaxDiscountStackPanel.Visibility = Windows.Visibility.Collapsed
    End Sub

    Private Sub OtherChargesTextBlock_MouseLeftButtonDown(sender As Object, e As System.Windows.Input.MouseButtonEventArgs) Handles OtherChargesTextBlock.MouseLeftButtonDown
        ' Remarks shares this grid cell with the tax grid. OK or Cancel shows it again.
        RemarksStackPanel.Visibility = Windows.Visibility.Collapsed
        TaxDiscountDataGrid.Visibility = Windows.Visibility.Visible
        TaxDiscountStackPanel.Visibility = Windows.Visibility.Visible
    End Sub

    Private Sub SalesBillWindow_MouseDown(sender As Object, e As System.Windows.Input.MouseButtonEventArgs) Handles Me.MouseDown
        ' DragMove works only while the left button is held down, so other buttons are skipped.
        If e.ChangedButton = System.Windows.Input.MouseButton.Left Then
            Me.DragMove()
        End If
    End Sub
End Class
