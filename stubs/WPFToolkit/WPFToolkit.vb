' Stand-in for the WPF Toolkit assembly (WPFToolkit), which no registry here serves. It holds only
' the controls that MyPOS's XAML names, and each hands its work to the framework's own control.

Public Class DatePicker
    Inherits System.Windows.Controls.DatePicker
End Class

Public Class DataGrid
    Inherits System.Windows.Controls.DataGrid
End Class

Namespace Primitives
    ''' <summary>
    ''' The framework's CalendarDayButton is sealed, so this is a plain button.
    ''' </summary>
    Public Class CalendarDayButton
        Inherits System.Windows.Controls.Button
    End Class
End Namespace
