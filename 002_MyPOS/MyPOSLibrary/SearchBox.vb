''' <summary>
''' The search field that SearchWindow places above its grid.
''' </summary>
Public Class SearchBox
    Inherits System.Windows.Controls.TextBox
End Class
