' Stand-in for the Extended WPF Toolkit assembly (WPFToolkit.Extended), which no registry here
' serves. It holds only the controls that MyPOS's XAML names: where the framework has a control
' that does the work, the stand-in is that control; the others are plain controls that draw nothing.

Public Class WatermarkTextBox
    Inherits System.Windows.Controls.TextBox
End Class

Public Class DropDownButton
    Inherits System.Windows.Controls.Button
End Class

Public Class SplitButton
    Inherits System.Windows.Controls.Button
End Class

Public Class ColorPicker
    Inherits System.Windows.Controls.Control
End Class

Public Class Calculator
    Inherits System.Windows.Controls.Control
End Class

Public Class CalculatorUpDown
    Inherits System.Windows.Controls.Control
End Class

''' <summary>
''' Shows the content it holds, such as SearchWindow's grid.
''' </summary>
Public Class BusyIndicator
    Inherits System.Windows.Controls.ContentControl
End Class

Public Class DateTimePicker
    Inherits System.Windows.Controls.DatePicker
End Class

Public Class ButtonSpinner
    Inherits System.Windows.Controls.Control
End Class

Public Class ChildWindow
    Inherits System.Windows.Controls.ContentControl
End Class

Namespace Chromes
    Public Class ButtonChrome
        Inherits System.Windows.Controls.Decorator
    End Class
End Namespace
