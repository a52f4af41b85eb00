// Part of the stand-in for the MP3 tags ActiveX component: the ID3v2 object. It holds the file's
// ID3v2 tag; the fields and the frame calls read and change that tag, and Update writes it back.
namespace MP3TagsStandIn {

    public class ID3v2Tags : MP3_TAGS_ACTIVEX.cMP3ID3v2 {

        private string mp3File;

        private TagLib.Id3v2.Tag tag = new TagLib.Id3v2.Tag();

        /// <summary>
        /// TagLib neither reads nor writes a WXXX frame right, so it is read as raw fields.
        /// </summary>
        static ID3v2Tags() {
            TagLib.Id3v2.FrameFactory.AddFrameCreator((data, offset, header, version) =>
                header.FrameId == "WXXX" ? new TagLib.Id3v2.UnknownFrame(data.Mid(offset), version) : null);
        }

        public string MP3File {
            get { return this.mp3File; }
            set {
                this.mp3File = value;
                this.tag = ((TagLib.Id3v2.Tag)(TagFile.Read(value, TagLib.TagTypes.Id3v2))) ?? new TagLib.Id3v2.Tag();
                this.Genre = TagLib.Genres.AudioToIndex(TagLib.Genres.IndexToAudio(this.OtherGenreName) ?? this.OtherGenreName);
            }
        }

        public string Artist {
            get { return this.GetText("TPE1"); }
            set { this.tag.SetTextFrame("TPE1", value); }
        }

        public string Title {
            get { return this.GetText("TIT2"); }
            set { this.tag.SetTextFrame("TIT2", value); }
        }

        public string Album {
            get { return this.GetText("TALB"); }
            set { this.tag.SetTextFrame("TALB", value); }
        }

        /// <summary>
        /// TagLib keeps the year as TDRC and writes it as TYER into an ID3v2.3 tag.
        /// </summary>
        public string Year {
            get { return this.GetText("TDRC"); }
            set { this.tag.SetTextFrame("TDRC", value); }
        }

        public string Comment {
            get { return this.tag.Comment ?? ""; }
            set { this.tag.Comment = value; }
        }

        public string Track {
            get { return this.GetText("TRCK"); }
            set { this.tag.SetTextFrame("TRCK", value); }
        }

        public string OriginalArtist {
            get { return this.GetText("TOPE"); }
            set { this.tag.SetTextFrame("TOPE", value); }
        }

        public string Composer {
            get { return this.GetText("TCOM"); }
            set { this.tag.SetTextFrame("TCOM", value); }
        }

        public string Copyright {
            get { return this.GetText("TCOP"); }
            set { this.tag.SetTextFrame("TCOP", value); }
        }

        public string EncodedBy {
            get { return this.GetText("TENC"); }
            set { this.tag.SetTextFrame("TENC", value); }
        }

        /// <summary>
        /// The URL of the WXXX frame: its fields are a text encoding, a description ended by that
        /// encoding's delimiter, then the URL in Latin-1. One is written with no description.
        /// </summary>
        public string LinkTo {
            get {
                foreach (TagLib.Id3v2.UnknownFrame frame in this.tag.GetFrames<TagLib.Id3v2.UnknownFrame>("WXXX")) {
                    TagLib.ByteVector delimiter = TagLib.ByteVector.TextDelimiter((TagLib.StringType)frame.Data[0]);
                    int url = frame.Data.Find(delimiter, 1, delimiter.Count) + delimiter.Count;
                    return frame.Data.ToString(TagLib.StringType.Latin1, url, frame.Data.Count - url).TrimEnd('\0');
                }
                return "";
            }
            set {
                this.tag.RemoveFrames("WXXX");
                if (value != "") {
                    TagLib.ByteVector data = new TagLib.ByteVector((byte)TagLib.StringType.Latin1, 0);
                    data.Add(TagLib.ByteVector.FromString(value, TagLib.StringType.Latin1));
                    this.tag.AddFrame(new TagLib.Id3v2.UnknownFrame("WXXX", data));
                }
            }
        }

        /// <summary>
        /// The code of the standard genre that the file's TCON named when it was read, or the one
        /// set since; 255 is none.
        /// </summary>
        public byte Genre { get; set; }

        /// <summary>
        /// The TCON text.
        /// </summary>
        public string OtherGenreName {
            get { return this.GetText("TCON"); }
            set { this.tag.SetTextFrame("TCON", value); }
        }

        public string this[byte Genre] {
            get { return TagLib.Genres.IndexToAudio(Genre) ?? this.OtherGenreName; }
        }

        public int get_TagsInFrame(ref object Frame) {
            TagLib.Id3v2.TextInformationFrame frame = TagLib.Id3v2.TextInformationFrame.Get(this.tag, (string)Frame, false);
            return frame == null ? 0 : frame.Text.Length;
        }

        public void AddTag(string sFrame, string sTag) {
            TagLib.Id3v2.TextInformationFrame frame = TagLib.Id3v2.TextInformationFrame.Get(this.tag, sFrame, true);
            frame.Text = System.Linq.Enumerable.ToArray(System.Linq.Enumerable.Concat(frame.Text, new string[] { sTag }));
        }

        public void RemoveTag(string sFrame, int tagIndex) {
            System.Collections.Generic.List<string> text = new System.Collections.Generic.List<string>(TagLib.Id3v2.TextInformationFrame.Get(this.tag, sFrame, false).Text);
            text.RemoveAt(tagIndex);
            this.tag.SetTextFrame(sFrame, text.ToArray());
        }

        public void RemoveFrame(ref object Frame) {
            this.tag.RemoveFrames((string)Frame);
        }

        /// <summary>
        /// Writes TCON from OtherGenreName when it is set, else from the name of Genre.
        /// </summary>
        public void Update() {
            if (this.OtherGenreName == "") {
                this.tag.SetTextFrame("TCON", TagLib.Genres.IndexToAudio(this.Genre));
            }
            TagFile.Write(this.mp3File, TagLib.TagTypes.Id3v2, fileTag => {
                fileTag.Clear();
                this.tag.CopyTo(fileTag, true);
            });
        }

        /// <summary>
        /// The frame's text values as one string. An ID3v2.3 tag keeps several values of a frame
        /// apart with "/", so "/" joins them.
        /// </summary>
        private string GetText(string frameId) {
            TagLib.Id3v2.TextInformationFrame frame = TagLib.Id3v2.TextInformationFrame.Get(this.tag, frameId, false);
            return frame == null ? "" : string.Join("/", frame.Text);
        }
    }
}
