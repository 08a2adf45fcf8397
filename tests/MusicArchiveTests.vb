Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization
Imports Xunit

Public Class MusicArchiveTests

    ''' <summary>
    ''' Every test starts from its own fresh two-row archive, so Blue gets ID -1 and Kind of Blue
    ''' gets -2 in insertion order.
    ''' </summary>
    Private Shared Function NewArchive() As Music_ArchiveDataSet
        Dim ds As New Music_ArchiveDataSet()
        ds.Album.AddAlbumRow("Blue", "Blue", "Joni Mitchell", "Folk", 1971)
        ds.Album.AddAlbumRow("Kind of Blue", "Kind of Blue", "Miles Davis", "Jazz", 1959)
        Return ds
    End Function

    <Fact>
    Public Sub BuildsAnArchiveWithAutoNumberedIds()
        Dim ds = NewArchive()
        ' NewAlbumRow only builds a row shaped like the table; it joins the table at AddAlbumRow.
        Dim row = ds.Album.NewAlbumRow()
        row.Title = "Low"
        row.Album = "Low"
        row.Artist = "David Bowie"
        row.Genre = "Rock"
        row.Year_Of_Release = 1977
        ds.Album.AddAlbumRow(row)

        Assert.Equal(3, ds.Album.Count)
        ' Auto-numbering starts at -1 and steps by -1, so three adds give -1, -2, -3.
        Assert.Equal({-1, -2, -3}, ds.Album.Select(Function(r) r.ID).ToArray())
        Assert.Equal("Miles Davis", ds.Album(1).Artist)
        Assert.Equal("Jazz", ds.Album(1).Genre)
        Assert.Equal(1959, ds.Album(1).Year_Of_Release)
        ' AddAlbumRow(row) stores that same instance, and indexing follows insertion order.
        Assert.Same(row, ds.Album(2))
        Assert.Equal("Low", ds.Album(2).Album)
    End Sub

    <Fact>
    Public Sub FindsChangesAndRemovesAlbums()
        Dim ds = NewArchive()
        ' FindByID returns Nothing for a key with no row instead of throwing.
        Assert.Null(ds.Album.FindByID(7))

        ds.Album.FindByID(-1).Genre = "Singer-songwriter"
        Assert.Equal("Singer-songwriter", ds.Album.FindByID(-1).Genre)

        ' RemoveAlbumRow drops the row at once, so the count falls to 1 and the key no longer
        ' resolves.
        ds.Album.RemoveAlbumRow(ds.Album.FindByID(-2))
        Assert.Equal(1, ds.Album.Count)
        Assert.Null(ds.Album.FindByID(-2))
    End Sub

    <Fact>
    Public Sub KeepsEmptyFieldsAndTheTableRules()
        Dim ds = NewArchive()
        Dim row = ds.Album.FindByID(-1)
        Assert.False(row.IsGenreNull())
        ' After SetGenreNull, reading the typed Genre property throws StrongTypingException naming
        ' the column, so IsGenreNull must be checked first.
        row.SetGenreNull()
        Assert.True(row.IsGenreNull())
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() row.Genre)
        Assert.Contains("'Genre'", ex.Message)

        ' A 256-character title is over the column's length limit and is rejected at assignment.
        Assert.Throws(Of ArgumentException)(Sub() row.Title = New String("x"c, 256))
        ' ID is the unique key, so giving row -2 the ID -1 raises ConstraintException.
        Assert.Throws(Of ConstraintException)(Sub() ds.Album.FindByID(-2).ID = -1)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim ds = NewArchive()
        Dim seen As New List(Of String)
        ' Logs each event's name, action and the row's current title, so the list records firing
        ' order.
        Dim record = Sub(name As String, e As Music_ArchiveDataSet.AlbumRowChangeEvent) seen.Add(name & " " & e.Action.ToString() & " " & e.Row.Title)
        AddHandler ds.Album.AlbumRowChanging, Sub(s, e) record("Changing", e)
        AddHandler ds.Album.AlbumRowChanged, Sub(s, e) record("Changed", e)
        AddHandler ds.Album.AlbumRowDeleting, Sub(s, e) record("Deleting", e)
        ' The deleted row's values can't be read, so RowState is logged; a row added and never
        ' accepted becomes Detached on Delete.
        AddHandler ds.Album.AlbumRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString() & " " & e.Row.RowState.ToString())

        Dim row = ds.Album.AddAlbumRow("Low", "Low", "David Bowie", "Rock", 1977)
        row.Title = "Heroes"
        row.Delete()

        ' Each action raises Changing before Changed, and the change events already see the new
        ' title.
        Assert.Equal({"Changing Add Low", "Changed Add Low", "Changing Change Heroes", "Changed Change Heroes",
                      "Deleting Delete Heroes", "Deleted Delete Detached"}, seen.ToArray())
    End Sub

    <Fact>
    Public Sub SavesAndReloadsTheArchive()
        Dim ds = NewArchive()
        Dim path = System.IO.Path.GetTempFileName()
        Try
            ' WriteSchema writes the schema with the data, so ReadXml restores the rows with their
            ' IDs.
            ds.WriteXml(path, XmlWriteMode.WriteSchema)
            Dim fromFile As New Music_ArchiveDataSet()
            fromFile.ReadXml(path)
            Assert.Equal("Kind of Blue", fromFile.Album.FindByID(-2).Title)
            Assert.Equal(2, fromFile.Album.Count)
        Finally
            File.Delete(path)
        End Try

        ' XmlSerializer must round-trip the archive both with the schema written out and without
        ' it.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            Dim serializer As New XmlSerializer(GetType(Music_ArchiveDataSet))
            Dim text As New StringWriter()
            serializer.Serialize(text, ds)
            Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), Music_ArchiveDataSet)
            Assert.Equal(2, back.Album.Count)
            Assert.Equal("Joni Mitchell", back.Album.FindByID(-1).Artist)
        Next

        ' SYSLIB0011 is silenced only around the BinaryFormatter round trip.
        Dim stream As New MemoryStream()
#Disable Warning SYSLIB0011
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' Rewind first, or Deserialize would read from the end of the stream.
        stream.Position = 0
        Dim copy = CType(formatter.Deserialize(stream), Music_ArchiveDataSet)
#Enable Warning SYSLIB0011
        Assert.Equal(1959, copy.Album.FindByID(-2).Year_Of_Release)
        Assert.Equal(2, copy.Album.Count)
    End Sub

    <Fact>
    Public Sub ClonesAndCopiesTheArchive()
        Dim ds = NewArchive()
        ' Clone copies structure only: the clone is empty yet still auto-numbers and finds rows by
        ' ID.
        Dim clone = CType(ds.Clone(), Music_ArchiveDataSet)
        Assert.Equal(0, clone.Album.Count)
        Dim added = clone.Album.AddAlbumRow("Low", "Low", "David Bowie", "Rock", 1977)
        Assert.Same(added, clone.Album.FindByID(added.ID))

        ' Copy brings both the structure and the rows.
        Dim copy = CType(ds.Copy(), Music_ArchiveDataSet)
        Assert.Equal("Miles Davis", copy.Album.FindByID(-2).Artist)

        ' Cloning one table gives an empty AlbumDataTable with its own working key lookup.
        Dim table = CType(ds.Album.Clone(), Music_ArchiveDataSet.AlbumDataTable)
        Assert.Equal(0, table.Count)
        Dim tableRow = table.AddAlbumRow("Low", "Low", "David Bowie", "Rock", 1977)
        Assert.Same(tableRow, table.FindByID(tableRow.ID))

        ' After the table leaves the Tables collection, the Album property reads Nothing.
        ds.Tables.Remove(ds.Album)
        Assert.Null(ds.Album)
    End Sub
End Class
