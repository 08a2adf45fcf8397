''' <summary>
''' Builds a small album archive, edits it, saves it as XML to the path in the first argument, then
''' reloads that file and prints each album.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim archive As New Music2.Music_ArchiveDataSet()
        archive.Album.AddAlbumRow("Blue", "Blue", "Joni Mitchell", "Folk", 1971)
        archive.Album.AddAlbumRow("Kind of Blue", "Kind of Blue", "Miles Davis", "Jazz", 1959)
        archive.Album.AddAlbumRow("Low", "Low", "David Bowie", "Rock", 1977)

        archive.Album.FindByID(-1).Genre = "Singer-songwriter"
        ' IDs count down from -1, so -3 is Low, dropped before saving.
        archive.Album.RemoveAlbumRow(archive.Album.FindByID(-3))
        archive.WriteXml(args(0))

        Dim readBack As New Music2.Music_ArchiveDataSet()
        readBack.ReadXml(args(0))
        For Each album In readBack.Album
            Console.WriteLine($"{album.ID}: {album.Title} by {album.Artist} ({album.Genre}, {album.Year_Of_Release})")
        Next
    End Sub
End Module
