' Loads the movie details form: earlier data is cleared, TMDb is queried only when the Xml check
' finds no existing file, and the play icon appears only when a movie location is set.
Imports System.ComponentModel

Partial Public Class Movie_Details
    Inherits System.Windows.Forms.Form

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adds the WS_EX_COMPOSITED extended style, so the form and its child controls paint
            ' double-buffered.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    Private Sub Movie_Details_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim func As New General_Functions
        func.movieOptionIcons()

        backPictureBox.Focus()
        Me.Cursor = Cursors.WaitCursor
        clearAllPreviousData()
        Dim result As Boolean
        Dim xmlClass As New Xml
        result = xmlClass.CheckForExistingFile()
        If Not result Then
            ' Configuration is loaded into sizes before fetchData runs.
            api = New WatTmdb.V3.Tmdb("YOUR_TMDB_API_KEY", "en")
            sizes = api.GetConfiguration()
            fetchData()
        End If

        If Homepage.movieLocation = "" Then
        Else
            Try
                playPictureBox.Visible = True
            Catch ex As Exception

            End Try
        End If

        Me.Cursor = Cursors.Default

    End Sub

End Class
