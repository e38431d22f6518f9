' Sets up one window for both purchase invoices and purchase orders. The constructor picks the
' heading and, for invoices only, shows the subtotal and other-charges fields. Clicking the
' other-charges label swaps the remarks panel for the tax and discount grid and panel, and OK or
' Cancel swaps them back. No entered values are read or stored here. Close, minimize and
' left-button dragging are also handled in code.
Imports System.Windows.Controls.Primitives
Imports MyPOSLibrary

Public Class PurchaseWindow
    Sub New(ByVal FormType As FormsList)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If FormType = FormsList.PurchaseInvoice Then
            SubtotalTextBlock.Visibility = Windows.Visibility.Visible
            SubtotalTextBox.Visibility = Windows.Visibility.Visible
            OtherChargesTextBlock.Visibility = Windows.Visibility.Visible
            OtherchargesTextBox.Visibility = Windows.Visibility.Visible
            ModuleNameRun.Text = "Purchase Invoice"
        Else
            ModuleNameRun.Text = "Purchase Order"
        End If
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub MinimizeButton_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles MinimizeButton.Click
        Me.WindowState = Windows.WindowState.Minimized
    End Sub

    ''' <summary>
    ''' OK and Cancel share this handler, so both end in the same state: remarks shown, tax grid
    ''' hidden.
    ''' </summary>
    Private Sub CancelButton_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles CancelButton.Click, OKButton.Click
        RemarksStackPanel.Visibility = Windows.Visibility.Visible
        TaxDiscountDataGrid.Visibility = Windows.Visibility.Collapsed
        TaxDiscountStackPanel.Visibility = Windows.Visibility.Collapsed
    End Sub

    Private Sub OtherChargesTextBlock_MouseLeftButtonDown(sender As Object, e As System.Windows.Input.MouseButtonEventArgs) Handles OtherChargesTextBlock.MouseLeftButtonDown
        RemarksStackPanel.Visibility = Windows.Visibility.Collapsed
        TaxDiscountDataGrid.Visibility = Windows.Visibility.Visible
        TaxDiscountStackPanel.Visibility = Windows.Visibility.Visible
    End Sub

    Private Sub PurchaseWindow_MouseDown(sender As Object, e As System.Windows.Input.MouseButtonEventArgs) Handles MyBase.MouseDown
        ' DragMove needs the left button held down, so presses of other buttons are ignored.
        If e.ChangedButton = System.Windows.Input.MouseButton.Left Then
            Me.DragMove()
        End If
    End Sub
End Class
