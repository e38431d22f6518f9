''' <summary>
''' The screens that share one window: PurchaseWindow and PaymentReceiptWindow are opened with one
''' of these and title themselves by it.
''' </summary>
Public Enum FormsList
    PurchaseOrder
    PurchaseInvoice
    Payment
    Receipt
End Enum
