''' <summary>
''' The rules the collection browser and the transfer rest on.
''' </summary>
Public Class GeneralFunctionsTests

    <Fact>
    Public Sub RenameDirectoriesCutsFormatDetailsFromEachNameOnlyAfterAYes()
        Dim collection = Ui.NewFolder("rename")
        ' The names cover brackets, parentheses, a year with a resolution, dotted release tags, a
        ' plain dotted title, and a single tag after a dot.
        Dim names = {"Heat [HD]", "Alien (Directors Cut)", "Inception 2010 720p", "dune.dvdrip.xvid", "blade.runner", "ronin.dvdrip.1998", "solaris", "solaris.xvid"}
        For Each name In names
            Directory.CreateDirectory(Path.Combine(collection, name))
        Next
        ' In these cases the bracketed and parenthesised parts, the year with the resolution, and
        ' everything from dvdrip on are cut, while blade.runner and solaris.xvid keep their names.
        Dim renamed = {"Heat", "Alien", "Inception", "dune", "blade.runner", "ronin", "solaris", "solaris.xvid"}
        Ui.Run(Sub()
                   Dim functions As New SolviRa.General_Functions
                   Ui.Forms.Collection_Browser.Dirs = names.Select(Function(n) collection & "\" & n).ToArray()
                   ' After a No nothing may be renamed, so the listing on disk must still match
                   ' the original names.
                   Ui.Answer(Nothing, "No")
                   functions.renameDirectories()
                   Assert.Equal(names.OrderBy(Function(n) n), Directory.GetDirectories(collection).Select(Function(d) Path.GetFileName(d)).OrderBy(Function(n) n))
                   Ui.Answer(Nothing, "Yes")
                   functions.renameDirectories()
                   ' Each folder is renamed from its current name, and the list follows it.
                   Assert.Equal(renamed.Select(Function(n) collection & "\" & n), Ui.Forms.Collection_Browser.Dirs)
               End Sub)
        Assert.Equal(renamed.OrderBy(Function(n) n), Directory.GetDirectories(collection).Select(Function(d) Path.GetFileName(d)).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub AddMoviesToFoldersMovesEachLooseFileIntoItsOwnFolderAfterAYes()
        ' There is one loose video file and one folder that already exists and is empty.
        Dim collection = Ui.NewFolder("loose")
        File.WriteAllText(Path.Combine(collection, "Heat.mkv"), "video")
        Directory.CreateDirectory(Path.Combine(collection, "Alien"))
        Ui.Run(Sub()
                   Dim functions As New SolviRa.General_Functions
                   Ui.Answer(Nothing, "No")
                   ' After a No the loose file stays where it is.
                   functions.addMoviesToFolders(collection)
                   Assert.True(File.Exists(Path.Combine(collection, "Heat.mkv")))
                   Ui.Answer(Nothing, "Yes")
                   functions.addMoviesToFolders(collection)
               End Sub)
        ' After a Yes the file sits in a folder named after it without its extension, keeping its
        ' content, and nothing is left loose.
        Assert.Equal("video", File.ReadAllText(Path.Combine(collection, "Heat", "Heat.mkv")))
        Assert.Empty(Directory.GetFiles(collection))
        ' The folder that already existed stays empty.
        Assert.Empty(Directory.GetFileSystemEntries(Path.Combine(collection, "Alien")))
    End Sub

    <Fact>
    Public Sub CopyDirectoryCopiesTheTopLevelFilesAndRefusesAMissingSource()
        Dim source = Ui.NewFolder("source")
        File.WriteAllText(Path.Combine(source, "movie.mkv"), "video")
        ' The subfolder is used to show that only top-level files are copied.
        Directory.CreateDirectory(Path.Combine(source, "Extras"))
        ' The destination folder does not exist beforehand, so the copy has to create it.
        Dim destination = Path.Combine(Ui.NewFolder("drive"), "Movie")
        Dim transfer As New SolviRa.Transfer_Movie
        transfer.CopyDirectory(source, destination)
        Assert.Equal("video", File.ReadAllText(Path.Combine(destination, "movie.mkv")))
        Assert.False(Directory.Exists(Path.Combine(destination, "Extras")))
        ' A source folder that does not exist throws DirectoryNotFoundException.
        Assert.Throws(Of DirectoryNotFoundException)(Sub() transfer.CopyDirectory(Path.Combine(source, "missing"), destination))
    End Sub
End Class
