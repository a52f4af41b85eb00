Imports MP3_TAGS_ACTIVEX
Public Class Form1

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

	Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim x As Long
		' Init must run before the GenreName calls below.
		AxcMP3Tags1.Init("Trial Mode.")

		'Add Values/Descriptions to the Combo Boxes
		cboGenre.Items.Add(New ValueDescriptionPair(255, ""))
		cboGenreV2.Items.Add(New ValueDescriptionPair(255, ""))
		For x = 0 To 255
			' The v1 name decides whether a value is listed, so both combos get the same values in
			' the same order.
			If Len(AxcMP3Tags1.cID3v1.GenreName(CByte(x))) > 0 Then
				cboGenre.Items.Add(New ValueDescriptionPair(x, AxcMP3Tags1.cID3v1.GenreName(CByte(x))))
				cboGenreV2.Items.Add(New ValueDescriptionPair(x, AxcMP3Tags1.cID3v2.GenreName(CByte(x))))
			End If
		Next x

		'Fill TabControl1 with tabs
		TabControl1.Controls.Add(New TabPage("IDv1"))
		TabControl1.Controls.Add(New TabPage("IDv2"))

		'Disable all groups
		Call DisableGroups()
		' Tab 0 is selected on start, so its group is shown to match.
		grpIDv1.Visible = True

	End Sub

	Private Sub SaveTags()
		'This function saves the tags
		Dim bGenreExist As Boolean
		Dim lIndex As Long
		Dim iGenre As Integer
		'Check if the valuein cboGenre.Text exist
		If Len(cboGenre.Text) > 0 Then
			For lIndex = 0 To cboGenre.Items.Count - 1
				If StrComp(cboGenre.Items(CInt(lIndex)).ToString, cboGenre.Text) = 0 Then
					cboGenre.SelectedIndex = CInt(lIndex)
					bGenreExist = True
					Exit For
				End If
			Next lIndex
		End If
		'If genre doesn't exist then select the Unknown value
		If Not bGenreExist Then cboGenre.SelectedIndex = 0
		If Len(cboGenreV2.Text) > 0 Then
			For lIndex = 0 To cboGenreV2.Items.Count - 1
				If StrComp(cboGenreV2.Items(CInt(lIndex)).ToString, cboGenreV2.Text) = 0 Then
					cboGenreV2.SelectedIndex = CInt(lIndex)
					Exit For
				End If
			Next lIndex
		End If

		'ID3v1
		With AxcMP3Tags1.cID3v1
			.Artist = txtArtist.Text
			.Title = txtTitle.Text
			.Album = txtAlbum.Text
			.Year = txtYear.Text
			.Comment = txtComment.Text
			iGenre = CInt(CType(cboGenre.SelectedItem, ValueDescriptionPair).Value)
			.Genre = CByte(iGenre)
			.Update()
		End With
		With AxcMP3Tags1.cID3v2
			.Artist = txtArtistV2.Text
			.Title = txtTitleV2.Text
			.Album = txtAlbumV2.Text
			.Year = txtYearV2.Text
			.Comment = txtCommentV2.Text
			' Typed text that matches no item leaves the index at -1, so the stored genre byte
			' stays as it was and only OtherGenreName below carries that text.
			If (cboGenreV2.SelectedIndex > -1) Then
				iGenre = CInt(CType(cboGenreV2.SelectedItem, ValueDescriptionPair).Value)
				.Genre = CByte(iGenre)
			End If
			.OtherGenreName = cboGenreV2.Text
			.Track = txtTrack.Text
			.OriginalArtist = txtOriginalArtist.Text
			.Composer = txtComposer.Text
			.Copyright = txtCopyright.Text
			.EncodedBy = txtEncodedBy.Text
			.LinkTo = txtLinkTo.Text
			.Update()
		End With
	End Sub

	Private Sub DisplayMp3Tags()
		'Fill the fields with MP3 Info Tags
		With AxcMP3Tags1.cID3v1
			' MP3File must be set before any field is read, or the fields come from whichever file
			' was loaded before.
			.MP3File = txtMp3File.Text
			txtArtist.Text = .Artist
			txtTitle.Text = .Title
			txtAlbum.Text = .Album
			'For IDv1 Genre is an array of values from 0-255 with their respective
			'description. A value of 255 equals to Unknown genre.
			If .GenreName(AxcMP3Tags1.cID3v1.Genre) = "" Then
				cboGenre.SelectedIndex = 0
			Else
				' Setting Text selects the item whose description matches.
				cboGenre.Text = .GenreName(AxcMP3Tags1.cID3v1.Genre)
			End If
			txtYear.Text = .Year
			txtComment.Text = .Comment
		End With
		With AxcMP3Tags1.cID3v2
			.MP3File = txtMp3File.Text
			txtArtistV2.Text = .Artist
			txtTitleV2.Text = .Title
			txtAlbumV2.Text = .Album
			cboGenreV2.Text = .GenreName(AxcMP3Tags1.cID3v2.Genre)
			txtYearV2.Text = .Year
			txtCommentV2.Text = .Comment
			txtTrack.Text = .Track
			txtOriginalArtist.Text = .OriginalArtist
			txtComposer.Text = .Composer
			txtCopyright.Text = .Copyright
			txtEncodedBy.Text = .EncodedBy
			txtLinkTo.Text = .LinkTo
		End With
	End Sub

	Private Sub DisableGroups()
		'Disables all groups, so no controls will be visible.
		grpIDv1.Visible = False
		grpIDv2.Visible = False
	End Sub

	Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
		' Disable all groups and Enable only the group that
		' correspond to the tabs that have been selected.
		Call DisableGroups()
		' Tab indexes follow the order the tabs were added in Form1_Load.
		Select Case TabControl1.SelectedIndex
			Case 0
				grpIDv1.Visible = True
			Case 1
				grpIDv2.Visible = True
		End Select
	End Sub

    Private Sub grpIDv2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpIDv2.Enter

    End Sub

    Private Sub Form1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        'Release/Unload the AxcMP3Tags1 control
        AxcMP3Tags1.DeInit()
    End Sub

    Private Sub cmdPick_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPick.Click

		With OpenFileDialog1
			If .ShowDialog() = System.Windows.Forms.DialogResult.OK AndAlso Trim(.FileName) <> "" Then
				txtMp3File.Text = .FileName
			Else
				' A cancelled dialog or an empty file name leaves the current fields untouched.
				Exit Sub
			End If
		End With
        'Display Tags for the selected Mp3 File
        Call DisplayMp3Tags()

	End Sub

    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Call SaveTags()

	End Sub

    Private Sub cmdExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        'Closing the window releases the control in Form1_Closed
        Me.Close()

	End Sub

	Class ValueDescriptionPair
        'Pairs a value with the description shown in the combo boxes
		Public Value As Object
		Public Description As String
		Public Sub New(ByVal NewValue As Object, ByVal NewDescription As String)
			Value = NewValue
			Description = NewDescription
		End Sub
		''' <summary>
		''' The combos show this text, and SaveTags matches typed text against it.
		''' </summary>
		Public Overrides Function ToString() As String
			Return Description
		End Function
	End Class

End Class
