''' <summary>
''' Builds the employee folder path from the startup folder or from a given base folder.
''' </summary>
Public Class pathList
    Public employeeFolderPath As String
    Public Sub New()
        employeeFolderPath = Application.StartupPath & "\employee\"
    End Sub
    Public Sub New(ByVal defaultPath As String)

        employeeFolderPath = defaultPath & "\employee\"
    End Sub

End Class
