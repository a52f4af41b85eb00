Partial Class Form1
    Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Friend WithEvents AxcMP3Tags1 As AxMP3_TAGS_ACTIVEX.AxcMP3Tags
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents grpIDv1 As System.Windows.Forms.GroupBox
	Friend WithEvents grpIDv2 As System.Windows.Forms.GroupBox
	Friend WithEvents txtArtist As System.Windows.Forms.TextBox
	Friend WithEvents txtTitle As System.Windows.Forms.TextBox
	Friend WithEvents txtAlbum As System.Windows.Forms.TextBox
	Friend WithEvents txtYear As System.Windows.Forms.TextBox
	Friend WithEvents txtComment As System.Windows.Forms.TextBox
	Friend WithEvents txtCommentV2 As System.Windows.Forms.TextBox
	Friend WithEvents txtYearV2 As System.Windows.Forms.TextBox
	Friend WithEvents txtAlbumV2 As System.Windows.Forms.TextBox
	Friend WithEvents txtTitleV2 As System.Windows.Forms.TextBox
	Friend WithEvents txtArtistV2 As System.Windows.Forms.TextBox
	Friend WithEvents cboGenre As System.Windows.Forms.ComboBox
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents txtTrack As System.Windows.Forms.TextBox
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents txtOriginalArtist As System.Windows.Forms.TextBox
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents txtComposer As System.Windows.Forms.TextBox
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents txtCopyright As System.Windows.Forms.TextBox
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents txtEncodedBy As System.Windows.Forms.TextBox
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents txtLinkTo As System.Windows.Forms.TextBox
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents cboGenreV2 As System.Windows.Forms.ComboBox
	Friend WithEvents cmdSave As System.Windows.Forms.Button
	Friend WithEvents cmdExit As System.Windows.Forms.Button
	Friend WithEvents txtMp3File As System.Windows.Forms.TextBox
	Friend WithEvents cmdPick As System.Windows.Forms.Button
	Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.AxcMP3Tags1 = New AxMP3_TAGS_ACTIVEX.AxcMP3Tags
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtMp3File = New System.Windows.Forms.TextBox
        Me.cmdPick = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.grpIDv1 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.cboGenre = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtComment = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtYear = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAlbum = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtArtist = New System.Windows.Forms.TextBox
        Me.grpIDv2 = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.cboGenreV2 = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtLinkTo = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtEncodedBy = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtCopyright = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtComposer = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtOriginalArtist = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtTrack = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCommentV2 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtYearV2 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtAlbumV2 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtTitleV2 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtArtistV2 = New System.Windows.Forms.TextBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        CType(Me.AxcMP3Tags1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpIDv1.SuspendLayout()
        Me.grpIDv2.SuspendLayout()
        Me.SuspendLayout()
        '
        'AxcMP3Tags1
        '
        Me.AxcMP3Tags1.Enabled = True
        Me.AxcMP3Tags1.Location = New System.Drawing.Point(520, 24)
        Me.AxcMP3Tags1.Name = "AxcMP3Tags1"
        Me.AxcMP3Tags1.OcxState = CType(resources.GetObject("AxcMP3Tags1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxcMP3Tags1.Size = New System.Drawing.Size(34, 34)
        Me.AxcMP3Tags1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "MP3 File"
        '
        'txtMp3File
        '
        Me.txtMp3File.Location = New System.Drawing.Point(96, 24)
        Me.txtMp3File.Name = "txtMp3File"
        Me.txtMp3File.Size = New System.Drawing.Size(368, 20)
        Me.txtMp3File.TabIndex = 2
        Me.txtMp3File.Text = ""
        '
        'cmdPick
        '
        Me.cmdPick.Location = New System.Drawing.Point(480, 24)
        Me.cmdPick.Name = "cmdPick"
        Me.cmdPick.Size = New System.Drawing.Size(32, 24)
        Me.cmdPick.TabIndex = 3
        Me.cmdPick.Text = "..."
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(40, 64)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(496, 416)
        Me.TabControl1.TabIndex = 4
        '
        'grpIDv1
        '
        Me.grpIDv1.Controls.Add(Me.Label12)
        Me.grpIDv1.Controls.Add(Me.cboGenre)
        Me.grpIDv1.Controls.Add(Me.Label6)
        Me.grpIDv1.Controls.Add(Me.txtComment)
        Me.grpIDv1.Controls.Add(Me.Label5)
        Me.grpIDv1.Controls.Add(Me.txtYear)
        Me.grpIDv1.Controls.Add(Me.Label4)
        Me.grpIDv1.Controls.Add(Me.txtAlbum)
        Me.grpIDv1.Controls.Add(Me.Label3)
        Me.grpIDv1.Controls.Add(Me.txtTitle)
        Me.grpIDv1.Controls.Add(Me.Label2)
        Me.grpIDv1.Controls.Add(Me.txtArtist)
        Me.grpIDv1.Location = New System.Drawing.Point(48, 96)
        Me.grpIDv1.Name = "grpIDv1"
        Me.grpIDv1.Size = New System.Drawing.Size(480, 256)
        Me.grpIDv1.TabIndex = 5
        Me.grpIDv1.TabStop = False
        Me.grpIDv1.Text = "IDv1"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 104)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 16)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Genre:"
        '
        'cboGenre
        '
        Me.cboGenre.Location = New System.Drawing.Point(88, 104)
        Me.cboGenre.Name = "cboGenre"
        Me.cboGenre.Size = New System.Drawing.Size(144, 21)
        Me.cboGenre.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 162)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Comment:"
        '
        'txtComment
        '
        Me.txtComment.Location = New System.Drawing.Point(88, 162)
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(376, 70)
        Me.txtComment.TabIndex = 8
        Me.txtComment.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Year:"
        '
        'txtYear
        '
        Me.txtYear.Location = New System.Drawing.Point(88, 136)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(376, 20)
        Me.txtYear.TabIndex = 6
        Me.txtYear.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Album:"
        '
        'txtAlbum
        '
        Me.txtAlbum.Location = New System.Drawing.Point(88, 80)
        Me.txtAlbum.Name = "txtAlbum"
        Me.txtAlbum.Size = New System.Drawing.Size(376, 20)
        Me.txtAlbum.TabIndex = 4
        Me.txtAlbum.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Title:"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(88, 56)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(376, 20)
        Me.txtTitle.TabIndex = 2
        Me.txtTitle.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Artist:"
        '
        'txtArtist
        '
        Me.txtArtist.Location = New System.Drawing.Point(88, 32)
        Me.txtArtist.Name = "txtArtist"
        Me.txtArtist.Size = New System.Drawing.Size(376, 20)
        Me.txtArtist.TabIndex = 0
        Me.txtArtist.Text = ""
        '
        'grpIDv2
        '
        Me.grpIDv2.Controls.Add(Me.Label19)
        Me.grpIDv2.Controls.Add(Me.cboGenreV2)
        Me.grpIDv2.Controls.Add(Me.Label18)
        Me.grpIDv2.Controls.Add(Me.txtLinkTo)
        Me.grpIDv2.Controls.Add(Me.Label17)
        Me.grpIDv2.Controls.Add(Me.txtEncodedBy)
        Me.grpIDv2.Controls.Add(Me.Label16)
        Me.grpIDv2.Controls.Add(Me.txtCopyright)
        Me.grpIDv2.Controls.Add(Me.Label15)
        Me.grpIDv2.Controls.Add(Me.txtComposer)
        Me.grpIDv2.Controls.Add(Me.Label14)
        Me.grpIDv2.Controls.Add(Me.txtOriginalArtist)
        Me.grpIDv2.Controls.Add(Me.Label13)
        Me.grpIDv2.Controls.Add(Me.txtTrack)
        Me.grpIDv2.Controls.Add(Me.Label7)
        Me.grpIDv2.Controls.Add(Me.txtCommentV2)
        Me.grpIDv2.Controls.Add(Me.Label8)
        Me.grpIDv2.Controls.Add(Me.txtYearV2)
        Me.grpIDv2.Controls.Add(Me.Label9)
        Me.grpIDv2.Controls.Add(Me.txtAlbumV2)
        Me.grpIDv2.Controls.Add(Me.Label10)
        Me.grpIDv2.Controls.Add(Me.txtTitleV2)
        Me.grpIDv2.Controls.Add(Me.Label11)
        Me.grpIDv2.Controls.Add(Me.txtArtistV2)
        Me.grpIDv2.Location = New System.Drawing.Point(48, 96)
        Me.grpIDv2.Name = "grpIDv2"
        Me.grpIDv2.Size = New System.Drawing.Size(480, 376)
        Me.grpIDv2.TabIndex = 6
        Me.grpIDv2.TabStop = False
        Me.grpIDv2.Text = "IDv2"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(16, 104)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 16)
        Me.Label19.TabIndex = 23
        Me.Label19.Text = "Genre:"
        '
        'cboGenreV2
        '
        Me.cboGenreV2.Location = New System.Drawing.Point(88, 104)
        Me.cboGenreV2.Name = "cboGenreV2"
        Me.cboGenreV2.Size = New System.Drawing.Size(144, 21)
        Me.cboGenreV2.TabIndex = 22
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(16, 344)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 16)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "Link To:"
        '
        'txtLinkTo
        '
        Me.txtLinkTo.Location = New System.Drawing.Point(88, 344)
        Me.txtLinkTo.Name = "txtLinkTo"
        Me.txtLinkTo.Size = New System.Drawing.Size(376, 20)
        Me.txtLinkTo.TabIndex = 20
        Me.txtLinkTo.Text = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(16, 320)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 16)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "Encoded:"
        '
        'txtEncodedBy
        '
        Me.txtEncodedBy.Location = New System.Drawing.Point(88, 320)
        Me.txtEncodedBy.Name = "txtEncodedBy"
        Me.txtEncodedBy.Size = New System.Drawing.Size(376, 20)
        Me.txtEncodedBy.TabIndex = 18
        Me.txtEncodedBy.Text = ""
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(16, 296)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 16)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Copyright:"
        '
        'txtCopyright
        '
        Me.txtCopyright.Location = New System.Drawing.Point(88, 296)
        Me.txtCopyright.Name = "txtCopyright"
        Me.txtCopyright.Size = New System.Drawing.Size(376, 20)
        Me.txtCopyright.TabIndex = 16
        Me.txtCopyright.Text = ""
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(16, 272)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 16)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Composer:"
        '
        'txtComposer
        '
        Me.txtComposer.Location = New System.Drawing.Point(88, 272)
        Me.txtComposer.Name = "txtComposer"
        Me.txtComposer.Size = New System.Drawing.Size(376, 20)
        Me.txtComposer.TabIndex = 14
        Me.txtComposer.Text = ""
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 248)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 16)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Org. Art.:"
        '
        'txtOriginalArtist
        '
        Me.txtOriginalArtist.Location = New System.Drawing.Point(88, 248)
        Me.txtOriginalArtist.Name = "txtOriginalArtist"
        Me.txtOriginalArtist.Size = New System.Drawing.Size(376, 20)
        Me.txtOriginalArtist.TabIndex = 12
        Me.txtOriginalArtist.Text = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 224)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 16)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Track:"
        '
        'txtTrack
        '
        Me.txtTrack.Location = New System.Drawing.Point(88, 224)
        Me.txtTrack.Name = "txtTrack"
        Me.txtTrack.Size = New System.Drawing.Size(376, 20)
        Me.txtTrack.TabIndex = 10
        Me.txtTrack.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 162)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Comment:"
        '
        'txtCommentV2
        '
        Me.txtCommentV2.Location = New System.Drawing.Point(88, 162)
        Me.txtCommentV2.Multiline = True
        Me.txtCommentV2.Name = "txtCommentV2"
        Me.txtCommentV2.Size = New System.Drawing.Size(376, 54)
        Me.txtCommentV2.TabIndex = 8
        Me.txtCommentV2.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 16)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Year:"
        '
        'txtYearV2
        '
        Me.txtYearV2.Location = New System.Drawing.Point(88, 136)
        Me.txtYearV2.Name = "txtYearV2"
        Me.txtYearV2.Size = New System.Drawing.Size(376, 20)
        Me.txtYearV2.TabIndex = 6
        Me.txtYearV2.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 16)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Album:"
        '
        'txtAlbumV2
        '
        Me.txtAlbumV2.Location = New System.Drawing.Point(88, 80)
        Me.txtAlbumV2.Name = "txtAlbumV2"
        Me.txtAlbumV2.Size = New System.Drawing.Size(376, 20)
        Me.txtAlbumV2.TabIndex = 4
        Me.txtAlbumV2.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 16)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Title:"
        '
        'txtTitleV2
        '
        Me.txtTitleV2.Location = New System.Drawing.Point(88, 56)
        Me.txtTitleV2.Name = "txtTitleV2"
        Me.txtTitleV2.Size = New System.Drawing.Size(376, 20)
        Me.txtTitleV2.TabIndex = 2
        Me.txtTitleV2.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 16)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Artist:"
        '
        'txtArtistV2
        '
        Me.txtArtistV2.Location = New System.Drawing.Point(88, 32)
        Me.txtArtistV2.Name = "txtArtistV2"
        Me.txtArtistV2.Size = New System.Drawing.Size(376, 20)
        Me.txtArtistV2.TabIndex = 0
        Me.txtArtistV2.Text = ""
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(48, 496)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(112, 24)
        Me.cmdSave.TabIndex = 7
        Me.cmdSave.Text = "Save"
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(168, 496)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(112, 24)
        Me.cmdExit.TabIndex = 8
        Me.cmdExit.Text = "Exit"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(560, 526)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.grpIDv2)
        Me.Controls.Add(Me.cmdPick)
        Me.Controls.Add(Me.txtMp3File)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AxcMP3Tags1)
        Me.Controls.Add(Me.grpIDv1)
        Me.Controls.Add(Me.TabControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "MP3 Tags ActiveX Sample 1.0"
        CType(Me.AxcMP3Tags1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpIDv1.ResumeLayout(False)
        Me.grpIDv2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
