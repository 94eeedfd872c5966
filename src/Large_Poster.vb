''' <summary>
''' Shows the poster of the movie selected on Homepage, and when the close label is clicked it
''' clears Homepage.movieLocation and returns to Homepage.
''' </summary>
Public Class Large_Poster

	Private bmp As New Bitmap(5, 5)

	Private Sub Large_Poster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

		'------Set the poster image-------------------------------------------------
		Dim directory As String = System.IO.Directory.GetCurrentDirectory + "\Movie Contents\Posters"

		Dim gen = New General_Functions()

		Dim posterName As String = directory + "\" + gen.removeSpecialCharacters(Homepage.movieName) + ".jpg"
		If (IO.File.Exists(posterName)) Then
			' ReadAllBytes closes the file before the image is decoded, so the .jpg is not kept
			' locked; if no poster file exists, the picture box is left unchanged.
			Me.posterPictureBox.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(posterName)))
		End If

	End Sub

	Private Sub closeLabel_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles closeLabel.Click
		Homepage.movieLocation = ""
		Homepage.Show()
		Me.Close()
	End Sub

	Private Sub closeLabel_mouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles closeLabel.MouseEnter
		Cursor = Cursors.Hand
		closeLabel.ForeColor = SystemColors.Highlight
	End Sub

	''' <summary>
	''' Restores the cursor and colour that mouse enter changed.
	''' </summary>
	Private Sub closeLabel_mouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles closeLabel.MouseLeave
		Cursor = Cursors.Default
		closeLabel.ForeColor = SystemColors.ControlDark
	End Sub

End Class
