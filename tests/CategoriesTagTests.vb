''' <summary>
''' xUnit facts checking that CategoriesFolder, CategoryFile and CategoryFolder return the
''' constructor arguments unchanged through Path and Category.
''' </summary>
Public Class CategoriesTagTests
    <Fact>
    Public Sub CategoriesFolderKeepsFolderAsGiven()
        Assert.Equal("/music", New CategoriesFolder("/music").Path)
        ' Passing Nothing must yield a Nothing Path, not an empty string.
        Assert.Null(New CategoriesFolder(Nothing).Path)
    End Sub

    <Fact>
    Public Sub CategoryFileRecordsFileAndCategory()
        Dim File As New CategoryFile("/music/song.mp3", "Jazz")
        Assert.Equal("/music/song.mp3", File.Path)
        Assert.Equal("Jazz", File.Category)
    End Sub

    <Fact>
    Public Sub CategoryFolderReplacesEmptyDefault()
        Assert.Equal("/music/Jazz", New CategoryFolder("/music/Jazz").Path)
    End Sub
End Class
