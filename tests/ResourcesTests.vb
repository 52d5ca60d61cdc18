''' <summary>
''' Pins the pixel size of each of the six bitmap resources that Form1 displays, so a swapped or
''' resized image fails here.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EachImageIsItsPlaceholder()
        Assert.Equal(New Size(32, 32), My.Resources.bomb.Size)
        Assert.Equal(New Size(64, 64), My.Resources.BOMBO.Size)
        Assert.Equal(New Size(48, 48), My.Resources.Porky.Size)
        Assert.Equal(New Size(64, 32), My.Resources.Texture_4.Size)
        Assert.Equal(New Size(40, 40), My.Resources.thCA6LOOIH.Size)
        Assert.Equal(New Size(80, 60), My.Resources.Waterlelies.Size)
    End Sub
End Class
