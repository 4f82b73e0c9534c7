''' <summary>
''' Holds one folder path string, stored exactly as passed to the constructor.
''' </summary>
Public Class CategoryFolder
    Public Path As String = ""
    Public Sub New(ByVal Folder As String)
        Path = Folder
    End Sub
End Class
