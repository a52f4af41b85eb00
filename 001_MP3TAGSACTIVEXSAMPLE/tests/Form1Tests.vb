' What the sample does, run through Form1, AxcMP3Tags and the component's stand-in as the
' program joins them. Each test makes its own MP3 in a temp folder.
Public Class Form1Tests

	''' <summary>
	''' Builds a minimal MP3 body of 20 blocks of 417 bytes each (8340 bytes in all, since the array
	''' bound is 20 * 417 - 1 = 8339). Each block starts with the same four header bytes and the
	''' rest stays zero, so TagLib can open the file and add tags to it.
	''' </summary>
	Private Shared Function NewMp3() As String
		Dim frames(20 * 417 - 1) As Byte
		For i As Integer = 0 To 19
			frames(i * 417) = &HFF
			frames(i * 417 + 1) = &HFB
			frames(i * 417 + 2) = &H90
			frames(i * 417 + 3) = &H64
		Next
		' A random folder name gives every test its own song.mp3, so tests never share or
		' overwrite one another's file.
		Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
		Directory.CreateDirectory(folder)
		Dim file As String = Path.Combine(folder, "song.mp3")
		IO.File.WriteAllBytes(file, frames)
		Return file
	End Function

	Private Shared Function ShownForm() As Form1
		Dim form As New Form1
		form.Show()
		Return form
	End Function

	' Clicks "..." and answers the file dialog with fileName and the button named answer.
	Private Shared Sub Pick(form As Form1, fileName As String, answer As String)
		form.OpenFileDialog1.FileName = fileName
		' The 50 ms timer is started before cmdPick is clicked so that its ticks can run while
		' that click is still being handled.
		Dim timer As New Timer With {.Interval = 50}
		AddHandler timer.Tick,
			Sub()
				' Searches only the direct child buttons of each open form and takes the first one
				' whose Text equals answer, such as "Open" or "Cancel".
				Dim button As Button = Application.OpenForms.Cast(Of Form)().SelectMany(Function(f) f.Controls.OfType(Of Button)()).FirstOrDefault(Function(b) b.Text = answer)
				If button IsNot Nothing Then
					' The timer is stopped before clicking so that a later tick cannot press a
					' second button.
					timer.Stop()
					button.PerformClick()
				End If
			End Sub
		timer.Start()
		form.cmdPick.PerformClick()
		' The timer is disposed only after PerformClick returns, which means the click handling
		' has finished.
		timer.Dispose()
	End Sub

	<Fact>
	Public Sub StartShowsTheWindowWithGenreListsAndTheIDv1Group()
		Using form As Form1 = ShownForm()
			Assert.Equal("MP3 Tags ActiveX Sample 1.0", form.Text)
			' The first genre entry is a blank with value 255. The entries after it pair each
			' index 0..n-1 with the name at that index of TagLib.Genres.Audio, in order.
			Dim v1 As List(Of Form1.ValueDescriptionPair) = form.cboGenre.Items.Cast(Of Form1.ValueDescriptionPair)().ToList()
			Assert.Equal(255, CInt(v1(0).Value))
			Assert.Equal("", v1(0).Description)
			Assert.Equal(Enumerable.Range(0, TagLib.Genres.Audio.Length), v1.Skip(1).Select(Function(p) CInt(p.Value)))
			Assert.Equal(TagLib.Genres.Audio, v1.Skip(1).Select(Function(p) p.Description))
			' The IDv2 list is compared through ToString, so it must show the same entries in the
			' same order as the IDv1 list.
			Assert.Equal(v1.Select(Function(p) p.ToString()), form.cboGenreV2.Items.Cast(Of Object)().Select(Function(p) p.ToString()))
			Assert.Equal({"IDv1", "IDv2"}, form.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text))
			Assert.True(form.grpIDv1.Visible)
			Assert.False(form.grpIDv2.Visible)
		End Using
	End Sub

	<Fact>
	Public Sub SwitchingTabsShowsOnlyThatTabsGroup()
		Using form As Form1 = ShownForm()
			' Changing SelectedIndex alone must swap which group is visible; no click is needed.
			form.TabControl1.SelectedIndex = 1
			Assert.False(form.grpIDv1.Visible)
			Assert.True(form.grpIDv2.Visible)
			form.TabControl1.SelectedIndex = 0
			Assert.True(form.grpIDv1.Visible)
			Assert.False(form.grpIDv2.Visible)
		End Using
	End Sub

	<Fact>
	Public Sub OpenShowsEveryTagOfThePickedFile()
		Dim mp3 As String = NewMp3()
		' The tags are written with TagLib instead of through the form, so the form's reading is
		' checked against an independent writer. Passing True creates a tag that does not exist
		' yet.
		Using file As TagLib.File = TagLib.File.Create(mp3)
			Dim v1 As TagLib.Tag = file.GetTag(TagLib.TagTypes.Id3v1, True)
			v1.Performers = {"Artist 1"}
			v1.Title = "Title 1"
			v1.Album = "Album 1"
			v1.Year = 1999
			v1.Comment = "Comment 1"
			v1.Genres = {"Rock"}
			Dim v2 As TagLib.Id3v2.Tag = CType(file.GetTag(TagLib.TagTypes.Id3v2, True), TagLib.Id3v2.Tag)
			v2.Performers = {"Artist 2"}
			v2.Title = "Title 2"
			v2.Album = "Album 2"
			v2.Year = 2001
			v2.Comment = "Comment 2"
			v2.Genres = {"Jazz"}
			' These text frames are set by frame ID. No link frame is written, which is why
			' txtLinkTo is expected to be empty.
			v2.SetTextFrame("TRCK", "3")
			v2.SetTextFrame("TOPE", "Original")
			v2.SetTextFrame("TCOM", "Composer")
			v2.SetTextFrame("TCOP", "(c) 2001")
			v2.SetTextFrame("TENC", "Encoder")
			file.Save()
		End Using
		Using form As Form1 = ShownForm()
			Pick(form, mp3, "Open")
			Assert.Equal(mp3, form.txtMp3File.Text)
			Assert.Equal({"Artist 1", "Title 1", "Album 1", "Rock", "1999", "Comment 1"},
				{form.txtArtist.Text, form.txtTitle.Text, form.txtAlbum.Text, form.cboGenre.Text, form.txtYear.Text, form.txtComment.Text})
			Assert.Equal({"Artist 2", "Title 2", "Album 2", "Jazz", "2001", "Comment 2", "3", "Original", "Composer", "(c) 2001", "Encoder", ""},
				{form.txtArtistV2.Text, form.txtTitleV2.Text, form.txtAlbumV2.Text, form.cboGenreV2.Text, form.txtYearV2.Text, form.txtCommentV2.Text,
				 form.txtTrack.Text, form.txtOriginalArtist.Text, form.txtComposer.Text, form.txtCopyright.Text, form.txtEncodedBy.Text, form.txtLinkTo.Text})
		End Using
	End Sub

	<Fact>
	Public Sub ACancelledDialogLeavesTheFieldsAsTheyWere()
		Using form As Form1 = ShownForm()
			form.txtMp3File.Text = "typed.mp3"
			form.txtArtist.Text = "typed"
			' A Cancel must leave the typed values alone, both with an empty file name and with a
			' real file waiting in the dialog.
			Pick(form, "", "Cancel")
			Assert.Equal("typed.mp3", form.txtMp3File.Text)
			Assert.Equal("typed", form.txtArtist.Text)
			Pick(form, NewMp3(), "Cancel")
			Assert.Equal("typed.mp3", form.txtMp3File.Text)
			Assert.Equal("typed", form.txtArtist.Text)
		End Using
	End Sub

	<Fact>
	Public Sub SaveWritesEveryFieldIntoTheFile()
		Dim mp3 As String = NewMp3()
		Using form As Form1 = ShownForm()
			Pick(form, mp3, "Open")
			form.txtArtist.Text = "Artist 1"
			form.txtTitle.Text = "Title 1"
			form.txtAlbum.Text = "Album 1"
			form.txtYear.Text = "1999"
			form.txtComment.Text = "Comment 1"
			form.cboGenre.Text = "Rock"
			form.txtArtistV2.Text = "Artist 2"
			form.txtTitleV2.Text = "Title 2"
			form.txtAlbumV2.Text = "Album 2"
			form.txtYearV2.Text = "2001"
			form.txtCommentV2.Text = "Comment 2"
			form.cboGenreV2.Text = "Jazz"
			form.txtTrack.Text = "3"
			form.txtOriginalArtist.Text = "Original"
			form.txtComposer.Text = "Composer"
			form.txtCopyright.Text = "(c) 2001"
			form.txtEncodedBy.Text = "Encoder"
			' TagLib does not check the link. It is checked at the end of the test by reopening
			' the file in a new form.
			form.txtLinkTo.Text = "http://example.org/"
			form.cmdSave.PerformClick()
		End Using
		' The file is read back with TagLib only after the form is disposed.
		Using file As TagLib.File = TagLib.File.Create(mp3)
			Dim v1 As TagLib.Tag = file.GetTag(TagLib.TagTypes.Id3v1)
			Assert.Equal({"Artist 1", "Title 1", "Album 1", "1999", "Comment 1", "Rock"},
				{v1.FirstPerformer, v1.Title, v1.Album, CStr(v1.Year), v1.Comment, v1.FirstGenre})
			Dim v2 As TagLib.Id3v2.Tag = CType(file.GetTag(TagLib.TagTypes.Id3v2), TagLib.Id3v2.Tag)
			Assert.Equal({"Artist 2", "Title 2", "Album 2", "2001", "Comment 2", "Jazz", "3", "Original", "Composer", "(c) 2001", "Encoder"},
				{v2.FirstPerformer, v2.Title, v2.Album, CStr(v2.Year), v2.Comment, v2.FirstGenre, v2.GetTextAsString("TRCK"),
				 v2.GetTextAsString("TOPE"), v2.GetTextAsString("TCOM"), v2.GetTextAsString("TCOP"), v2.GetTextAsString("TENC")})
		End Using
		Using form As Form1 = ShownForm()
			Pick(form, mp3, "Open")
			Assert.Equal("http://example.org/", form.txtLinkTo.Text)
		End Using
	End Sub

	<Fact>
	Public Sub SaveMatchesGenreTextAgainstTheLists()
		Dim mp3 As String = NewMp3()
		Using file As TagLib.File = TagLib.File.Create(mp3)
			file.GetTag(TagLib.TagTypes.Id3v1, True).Genres = {"Rock"}
			file.GetTag(TagLib.TagTypes.Id3v2, True).Genres = {"Jazz"}
			file.Save()
		End Using
		Using form As Form1 = ShownForm()
			Pick(form, mp3, "Open")
			' Neither text matches a list entry. For IDv1 this yields 255, the value of the blank
			' entry. For IDv2 the stored byte is 8, while the file keeps the free text as its
			' genre, as checked at the end.
			form.cboGenre.Text = "No such genre"
			form.cboGenreV2.Text = "My own genre"
			form.cmdSave.PerformClick()
			Assert.Equal(CByte(255), form.AxcMP3Tags1.cID3v1.Genre)
			Assert.Equal(CByte(8), form.AxcMP3Tags1.cID3v2.Genre)
			' "Blues" maps to 0, its index in TagLib.Genres.Audio.
			form.cboGenre.Text = "Blues"
			form.cmdSave.PerformClick()
			Assert.Equal(CByte(0), form.AxcMP3Tags1.cID3v1.Genre)
		End Using
		Using file As TagLib.File = TagLib.File.Create(mp3)
			Assert.Equal("Blues", file.GetTag(TagLib.TagTypes.Id3v1).FirstGenre)
			Assert.Equal("My own genre", file.GetTag(TagLib.TagTypes.Id3v2).FirstGenre)
		End Using
	End Sub

	<Fact>
	Public Sub ExitClosesTheWindow()
		Using form As Form1 = ShownForm()
			form.cmdExit.PerformClick()
			' The form is already disposed here. The Using block still disposes it again at End
			' Using.
			Assert.True(form.IsDisposed)
		End Using
	End Sub

End Class
