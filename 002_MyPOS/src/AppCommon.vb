''' <summary>
''' Shared fields that any code can read or overwrite through the class name, with no instance
''' needed.
''' </summary>
Public Class AppCommon

    Public Shared UserID As Integer = 0
    Public Shared UserName As String = String.Empty
    Public Shared FinYearID As Integer = 0
    Public Shared FinYear As String = String.Empty

    Public Shared SQLConnectionString As String = String.Empty

End Class
