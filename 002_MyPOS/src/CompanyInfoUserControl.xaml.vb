' WPF user control whose constructor only loads its XAML-defined layout.
Imports System.Windows.Controls

Public Class CompanyInfoUserControl
    Inherits UserControl

    Public Sub New()
        InitializeComponent()

    End Sub
End Class
