''' <summary>
''' A client as SearchWindow lists it. Properties, so that the grid generates a column for each.
''' </summary>
Public Class Client
    Public Property Name As String
    Public Property Address As String
    Public Property ContactPerson As String
    Public Property Email As String
    Public Property MobileNo As String
    Public Property Creditlimit As Decimal
End Class
