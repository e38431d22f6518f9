' WPF user control that builds its XAML layout when constructed.
Imports System.Windows.Controls

Public Class ClientEntryUserControl
    Inherits UserControl

    ''' <summary>
    ''' Starts as an empty string rather than Nothing; as a plain property, not a dependency
    ''' property, it cannot be a binding target.
    ''' </summary>
    Property Text As String = String.Empty
  
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
