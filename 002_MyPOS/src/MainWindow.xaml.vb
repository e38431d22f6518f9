Imports MyPOSLibrary

''' <summary>
''' Opened by LoginWindow. The menu shows an entry control in MainContentControl or opens a window;
''' the SidePanel beside the content finds, clears and prints.
''' </summary>
Public Class MainWindow
    ''' <summary>
    ''' Each entry-control handler puts a new control in MainContentControl, replacing whatever was
    ''' shown. The previous control and anything typed into it leave the content area, and nothing
    ''' is reused between clicks.
    ''' </summary>
    Private Sub CompanyInfoMenuItem_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles CompanyInfoMenuItem.Click
        MainContentControl.Content = New CompanyInfoUserControl
    End Sub

    Private Sub ItemsMenuItem_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles ItemsMenuItem.Click
        MainContentControl.Content = New ItemsUserControl
    End Sub

    Private Sub ClientEntryMenuItem_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles ClientEntryMenuItem.Click
        MainContentControl.Content = New ClientEntryUserControl
    End Sub

    Private Sub LookupsMenuItem_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles LookupsMenuItem.Click
        MainContentControl.Content = New LookupsUserControl
    End Sub

    Private Sub FinYearMenuItem_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles FinYearMenuItem.Click
        MainContentControl.Content = New FinYearUserControl
    End Sub

    Private Sub LedgerMenuItem_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles LedgerMenuItem.Click
        MainContentControl.Content = New LedgerUserControl
    End Sub

    ''' <summary>
    ''' Windows are opened modeless with Show, unlike the entry controls, so several can stay open
    ''' beside the main window at once. Each click makes a new window.
    ''' </summary>
    Private Sub SalesBillMenuItem_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles SalesBillMenuItem.Click
        Dim SalesBillForm As New SalesBillWindow
        SalesBillForm.Show()
    End Sub

    ''' <summary>
    ''' The FormsList value decides which screen the shared PurchaseWindow becomes and how it titles
    ''' itself.
    ''' </summary>
    Private Sub PurchaseOrderMenuItem_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles PurchaseOrderMenuItem.Click
        Dim PurchaseForm As New PurchaseWindow(FormsList.PurchaseOrder)
        PurchaseForm.Show()
    End Sub

    ''' <summary>
    ''' This is the same window as the purchase order entry, opened here as an invoice.
    ''' </summary>
    Private Sub PurchaseInvoiceMenuItem_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles PurchaseInvoiceMenuItem.Click
        Dim PurchaseForm As New PurchaseWindow(FormsList.PurchaseInvoice)
        PurchaseForm.Show()
    End Sub

    ''' <summary>
    ''' PaymentReceiptWindow likewise serves both payments and receipts, and only the FormsList
    ''' value passed in tells them apart.
    ''' </summary>
    Private Sub PaymentMenuItem_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles PaymentMenuItem.Click
        Dim PaymentReceiptForm As New PaymentReceiptWindow(FormsList.Payment)
        PaymentReceiptForm.Show()
    End Sub

    Private Sub ReceiptMenuItem_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles ReceiptMenuItem.Click
        Dim PaymentReceiptForm As New PaymentReceiptWindow(FormsList.Receipt)
        PaymentReceiptForm.Show()
    End Sub

    Private Sub ChartMenuItem_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles ChartMenuItem.Click
        Dim ChartForm As New ChartWindow
        ChartForm.Show()
    End Sub

    Private Sub TestMenuItem_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles TestMenuItem.Click
        Dim TestForm As New TestWindow
        TestForm.Show()
    End Sub

    ''' <summary>
    ''' ShowDialog is modal, so the main window waits until the search window closes; nothing it
    ''' returns is read here.
    ''' </summary>
    Private Sub SidePanel1_FindButtonClickEvent() Handles SidePanel1.FindButtonClickEvent
        Dim SearchForm As New SearchWindow
        SearchForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Setting Content to Nothing empties the content area, and the removed control is not kept.
    ''' Reopening it from the menu starts a fresh one.
    ''' </summary>
    Private Sub SidePanel1_CancelButtonClickEvent() Handles SidePanel1.CancelButtonClickEvent
        MainContentControl.Content = Nothing
    End Sub

    ''' <summary>
    ''' PrintDialog.ShowDialog returns a nullable Boolean, so comparing it with True treats both
    ''' False and Nothing as a cancelled print.
    ''' </summary>
    Private Sub SidePanel1_PrintButtonClickEvent() Handles SidePanel1.PrintButtonClickEvent
        Dim PrintDialog1 As New System.Windows.Controls.PrintDialog
        If PrintDialog1.ShowDialog() = True Then
            ' Only MainContentControl is printed, not the menu or SidePanel, and the window's
            ' title is used as the print job's description.
            PrintDialog1.PrintVisual(MainContentControl, Me.Title)
        End If
    End Sub
End Class
