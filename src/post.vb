''' <summary>
''' Holds only the name of the post given to a schedule entry.
''' </summary>
Public Class post

    Public postName As String
    Public Sub New(ByVal name_ As String)
        postName = name_
    End Sub

End Class
