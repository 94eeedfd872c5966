Imports System.IO

''' <summary>
''' Helpers shared by the screens. They act on the default form instances (Collection_Browser,
''' Movie_Details and so on), not on new copies.
''' </summary>
Public Class General_Functions

    ''' <summary>
    ''' Drops each character in the list, then turns periods into spaces. For example, "Alien:
    ''' 3.mp4" becomes "Alien 3 mp4".
    ''' </summary>
    Public Function removeSpecialCharacters(ByVal inputString As String)
        Dim specialCharacters() As Char = "!@#$%^&*(){}[]""_+<>?/:".ToCharArray()
        Dim specialCharsFree As New System.Text.StringBuilder

        'Loop through string and append allow characters to our StringBuilder
        For Each character In inputString
            If Array.IndexOf(specialCharacters, character) = -1 Then
                specialCharsFree.Append(character)
            End If
        Next
        ' The period is not in the removal list, so it survives the loop and is only changed to a
        ' space here.
        Dim noPeriod As System.Text.StringBuilder = specialCharsFree.Replace(".", " ")

        Return noPeriod.ToString
    End Function

    ''' <summary>
    ''' Asks once, then works through every path in Collection_Browser.Dirs. It returns 0 whether or
    ''' not the user agrees.
    ''' </summary>
    Function renameDirectories()
        Dim result As DialogResult = MessageBox.Show("Tidy up directory names?", "Rename Folders", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        If result = DialogResult.Yes Then
            Dim i As Integer = 0
            'Renames folder by trimming file location and moved specified movies to new file.
            While i < Collection_Browser.Dirs.Count
                Dim folderPath As String = Collection_Browser.Dirs(i)
                Dim split() As String
                ' Only the last path element is cleaned. A path ending in a backslash gives an
                ' empty name, so no check below matches.
                split = folderPath.Split("\")

                Dim folderName As String = split(split.Count - 1)
                ' Each rename starts from the folder's current path, so Dirs(i) follows every rename.
                Dim parentFolder As String = folderPath.Remove(folderPath.Length - folderName.Length)
                Dim j As Integer = 0
                Dim revised As String
                ' Dots, dashes and underscores become spaces before any search. For example,
                ' "Heat.1995-DVDRip_x" becomes "Heat 1995 DVDRip x".
                Dim replace As String = folderName.Replace(".", " ")
                Dim replaceDash As String = replace.Replace("-", " ")
                Dim replaceUnderscore As String = replaceDash.Replace("_", " ")

                'Remove everything after [ character as it usually contains information aobut the movie format
                If replaceUnderscore.Contains("[") Then
                    Try
                        ' Keeps only the text before the first "[", without trailing spaces, as
                        ' Windows names the folder. For example, "Heat [HD]" becomes "Heat".
                        revised = replaceUnderscore.Remove(replaceUnderscore.IndexOf("["), replaceUnderscore.Length - replaceUnderscore.IndexOf("[")).TrimEnd
                        My.Computer.FileSystem.RenameDirectory(Collection_Browser.Dirs(i), revised)
                        Collection_Browser.Dirs(i) = parentFolder & revised
                        ' If the rename throws, this line is skipped and the next check works on
                        ' the longer, uncut name.
                        replaceUnderscore = revised.Trim
                    Catch ex As Exception

                    End Try
                End If
                'Remove everything after ( character as it usually contains information aobut the movie format
                If replaceUnderscore.ToLower.Contains("(") Then
                    Try
                        revised = replaceUnderscore.Remove(replaceUnderscore.IndexOf("("), replaceUnderscore.Length - replaceUnderscore.IndexOf("(")).TrimEnd
                        My.Computer.FileSystem.RenameDirectory(Collection_Browser.Dirs(i), revised)
                        Collection_Browser.Dirs(i) = parentFolder & revised
                        replaceUnderscore = revised.Trim
                    Catch ex As Exception

                    End Try
                End If
                'Remove everything from 20 including year as imdb.com does not recognise movie names in this format
                If replaceUnderscore.ToLower.Contains("20") Then
                    Try
                        ' Cuts from the first "20" onward. For example, "Inception 2010 720p"
                        ' becomes "Inception".
                        revised = replaceUnderscore.Remove(replaceUnderscore.IndexOf("20"), replaceUnderscore.Length - replaceUnderscore.IndexOf("20")).TrimEnd
                        My.Computer.FileSystem.RenameDirectory(Collection_Browser.Dirs(i), revised)
                        Collection_Browser.Dirs(i) = parentFolder & revised
                        replaceUnderscore = revised.Trim
                    Catch ex As Exception

                    End Try
                End If
                'Remove everything from .19 including year as imdb.com does not recognise movie names in this format
                If replaceUnderscore.ToLower.Contains("19") Then
                    Try
                        ' The period before the year is a space by now. For example, "Heat 1995"
                        ' becomes "Heat".
                        revised = replaceUnderscore.Remove(replaceUnderscore.IndexOf(" 19"), replaceUnderscore.Length - replaceUnderscore.IndexOf(" 19")).TrimEnd
                        My.Computer.FileSystem.RenameDirectory(Collection_Browser.Dirs(i), revised)
                        Collection_Browser.Dirs(i) = parentFolder & revised
                        replaceUnderscore = revised.Trim
                    Catch ex As Exception

                    End Try
                End If

                ' List of terms that are common to most foldernames and not relevant to moviename
                Dim nameExtensions As String() = New String() {"axxo", "dvdrip", "brrip", "hdrip", "720p", "1080p", "x264", " eng ", "750mb", "350mb", " ts ", "xvid", "dual audio", "hd rip", "br rip", "dvd rip", " subs ", " limited ", " extended ", "ac3", "dvdscreener", "ts scr", "new source", "publichd", "hardsubs", "hindi", "mkv", " hq ", " nl ", " dts ", " ger ", " pal ", " ntsc ", "dd5.1", "512x384", "25fps", "921kbs", "multisub", "collectors", "edition", "512x288", "24fps", "674kbs", "v7mp3"}
                Dim word As String

                ' Matching ignores case. Terms padded with spaces only match as separate
                ' words inside the name. Each match becomes a space, and the folder is renamed
                ' once per matching term, each time from its current name. A rename that fails,
                ' for example to a name another folder has, leaves the folder as it is.
                For Each word In nameExtensions
                    If replaceUnderscore.ToLower.Contains(word) Then
                        replaceUnderscore = System.Text.RegularExpressions.Regex.Replace(replaceUnderscore, System.Text.RegularExpressions.Regex.Escape(word), " ", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                        Try
                            My.Computer.FileSystem.RenameDirectory(Collection_Browser.Dirs(i), replaceUnderscore.TrimEnd)
                            Collection_Browser.Dirs(i) = parentFolder & replaceUnderscore.TrimEnd
                        Catch ex As Exception

                        End Try
                    End If
                Next

                'i is used to check each foldername untill all foldernames have been visited.
                i = i + 1
            End While
        Else
            Return 0
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Only files directly in folderPath are checked, and nothing is asked if there are none. Each
    ''' file goes into a new folder named after it without its extension. An error on one file is
    ''' swallowed, so the remaining files are still moved.
    ''' </summary>
    Sub addMoviesToFolders(ByVal folderPath)

        Dim moviesnotinfolders As New DirectoryInfo(folderPath)
        Dim singleMovie As FileInfo
        Dim moviesarraynotorganised As FileInfo() = moviesnotinfolders.GetFiles()
        If moviesarraynotorganised.Count <> 0 Then
            Dim result As DialogResult = MessageBox.Show("Movies not in correct folder structure. Add Now?", "Incorrect Structure", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            If result = DialogResult.Yes Then
                For Each singleMovie In moviesarraynotorganised
                    Try

                        Dim fileExtension As String = IO.Path.GetExtension(singleMovie.Name)
                        Dim newFolder = folderPath + "\" + singleMovie.Name.Replace(fileExtension, "")
                        System.IO.Directory.CreateDirectory(newFolder)
                        System.IO.File.Move(folderPath + "\" + singleMovie.Name, newFolder + "\" + singleMovie.Name)
                    Catch ex As Exception

                    End Try
                Next
            End If
        End If
    End Sub

    Sub navigation(ByVal previousForm)
        Select Case previousForm
            Case "Actors"
                Try
                    Movie_Details.MovieName = Movie_Details.previousMovieName
                    Movie_Details.Show()

                    ' ShowDialog blocks until Actors closes, so BringToFront runs only after that.
                    Actors.ShowDialog()
                    Actors.BringToFront()
                Catch ex As Exception
                    'Navigating back from an archived folder
                End Try
            Case "Collection Browser"
                Collection_Browser.Show()
                Collection_Browser.SplitContainer1.Panel1.Show()
                ' Collapsing the second panel opens the browser with only the list panel visible.
                Collection_Browser.SplitContainer1.Panel2Collapsed = True
                Collection_Browser.BringToFront()
            ' "Find Movie" and any unknown name do nothing.
            Case "Find Movie"
            Case "Homepage"
                Homepage.Show()
                Homepage.BringToFront()
            Case "Movie Details"
                Movie_Details.Show()
                Movie_Details.BringToFront()
            Case "Search Movies"
                Search_Movies.Show()
                Search_Movies.BringToFront()
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Call this after hideMovieIcons changes; the four icons are shown or hidden together.
    ''' </summary>
    Sub movieOptionIcons()
        If Homepage.hideMovieIcons = True Then
            Movie_Details.trailerPictureBox2.Hide()
            Movie_Details.playPictureBox.Hide()
            Movie_Details.posterViewerPictureBox.Hide()
            Movie_Details.backdropViewerPictureBox.Hide()
        Else
            Movie_Details.trailerPictureBox2.Show()
            Movie_Details.playPictureBox.Show()
            Movie_Details.posterViewerPictureBox.Show()
            Movie_Details.backdropViewerPictureBox.Show()
        End If
    End Sub
End Class
