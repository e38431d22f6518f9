Public Class ItemsUserControl

    ''' <summary>
    ''' Fields such as RateTextBox stay Nothing until InitializeComponent has run.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub
End Class
