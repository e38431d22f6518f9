''' <summary>
''' Control whose constructor only loads its XAML-defined layout.
''' </summary>
Public Class LedgerUserControl
 
    Public Sub New()

        InitializeComponent()

    End Sub
End Class
