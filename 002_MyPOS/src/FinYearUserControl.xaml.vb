''' <summary>
''' UserControl is the base class here, taken from the XAML root of this partial class.
''' </summary>
Public Class FinYearUserControl

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub
End Class
