' Lists the machine's ready fixed and removable drives and copies the current movie's folder to
' whichever drive is double-clicked. Load fills the ListView through getHDD. A double-click takes
' the last path segment of Homepage.movieLocation, joins it to the clicked drive's root and passes
' both paths to CopyDirectory, then closes the form. CopyDirectory creates the destination folder
' when needed.
Imports System.IO

Public Class Transfer_Movie

    Private Sub Transfer_Movie_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call getHDD()
    End Sub

    Sub getHDD()
        Dim il As New ImageList
        With il
            .ImageSize = (New System.Drawing.Size(25, 25))
            .ColorDepth = ColorDepth.Depth32Bit
        End With

        ListView1.SmallImageList = il

        Dim allDrives() As DriveInfo = DriveInfo.GetDrives()

        Dim d As DriveInfo
        Dim item As ListViewItem

        For Each d In allDrives
            Dim dComp As DriveType

            ' Drives that are not ready, such as an empty card reader, are skipped because reading
            ' their label or size would throw.
            If d.IsReady = True Then
                dComp = d.DriveType
                '// Fixed,CDRom, NetWork, Removable , Ram, Unknown

                If dComp.ToString = "Fixed" Then
                    ' Fixed drives get image index 0 and removable drives get index 1 in the small
                    ' image list.
                    item = ListView1.Items.Add(d.Name, 0)
                    item.SubItems.Add(String.Format("{0}", d.VolumeLabel))
                    ' Shifting right by 20 divides the byte count by 2^20, giving whole mebibytes;
                    ' 500,107,862,016 bytes shows as 476940.
                    item.SubItems.Add(String.Format("{0} ", d.TotalSize >> 20))
                    item.SubItems.Add(String.Format("{0}", d.AvailableFreeSpace >> 20))
                End If

                If dComp.ToString = "Removable" Then
                    item = ListView1.Items.Add(d.Name, 1)
                    item.SubItems.Add(String.Format("{0}", d.VolumeLabel))
                    item.SubItems.Add(String.Format(" {0} ", d.TotalSize >> 20))
                    item.SubItems.Add(String.Format("{0} Mbytes", d.AvailableFreeSpace >> 20))
                End If



            End If

        Next d

    End Sub

    Sub CopyDirectory(ByVal SourcePath As String, ByVal DestPath As String, Optional ByVal Overwrite As Boolean = False)

        Dim SourceDir As New IO.DirectoryInfo(SourcePath)
        Dim DestDir As New IO.DirectoryInfo(DestPath)

        If SourceDir.Exists Then
            If Not DestDir.Exists Then
                DestDir.Create()
            End If

            ' GetFiles returns only the files directly in the source folder, so subfolders are not
            ' copied.
            For Each file As IO.FileInfo In SourceDir.GetFiles
                ' Overwrite True replaces any same-named file already at the destination.
                file.CopyTo(IO.Path.Combine(DestDir.FullName, file.Name), Overwrite)
            Next
        Else
            ' Throwing here stops the copy before anything is written when the movie folder has
            ' gone.
            Throw New IO.DirectoryNotFoundException("Source directory does not exist: " & SourceDir.FullName)
        End If

    End Sub

    ''' <summary>
    ''' Copies the movie's folder, Homepage.movieLocation, onto the drive that was double-clicked.
    ''' </summary>
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        ' Splitting on backslash and taking the last piece gives the folder name, so
        ' D:\Movies\Alien yields Alien.
        Dim movieFolder As String = Homepage.movieLocation.Split("\").Last
        ' The selected item's text is the drive root, such as E:\, so Combine gives E:\Alien as
        ' the target.
        CopyDirectory(Homepage.movieLocation, IO.Path.Combine(ListView1.SelectedItems(0).Text, movieFolder), True)
        Me.Close()
    End Sub
End Class
