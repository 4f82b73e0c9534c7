''' <summary>
''' Pairs a file path with a category string, both stored unchanged from the constructor.
''' </summary>
Public Class CategoryFile
    Public Path As String = ""
    Public Category As String = ""
    Public Sub New(ByVal File As String, ByVal Type As String)
        Path = File
        Category = Type
    End Sub
End Class
