// Part of the stand-in for the MP3 tags ActiveX component: the ID3v1 object, kept in fields
// that MP3File fills from the file and Update writes back.
namespace MP3TagsStandIn {

    public class ID3v1Tags : MP3_TAGS_ACTIVEX.cMP3ID3v1 {

        private string mp3File;

        public string Artist { get; set; }

        public string Title { get; set; }

        public string Album { get; set; }

        public string Year { get; set; }

        public string Comment { get; set; }

        /// <summary>
        /// The ID3v1 genre code; 255 is none.
        /// </summary>
        public byte Genre { get; set; }

        public string MP3File {
            get { return this.mp3File; }
            set {
                this.mp3File = value;
                TagLib.Tag tag = TagFile.Read(value, TagLib.TagTypes.Id3v1) ?? new TagLib.Id3v1.Tag();
                this.Artist = string.Join(";", tag.Performers);
                this.Title = tag.Title ?? "";
                this.Album = tag.Album ?? "";
                this.Year = tag.Year == 0 ? "" : tag.Year.ToString();
                this.Comment = tag.Comment ?? "";
                this.Genre = TagLib.Genres.AudioToIndex(tag.FirstGenre ?? "");
            }
        }

        public string this[byte Genre] {
            get { return TagLib.Genres.IndexToAudio(Genre) ?? ""; }
        }

        public void Update() {
            TagFile.Write(this.mp3File, TagLib.TagTypes.Id3v1, tag => {
                uint year;
                uint.TryParse(this.Year, out year);
                tag.Performers = new string[] { this.Artist };
                tag.Title = this.Title;
                tag.Album = this.Album;
                tag.Year = year;
                tag.Comment = this.Comment;
                tag.Genres = new string[] { this[this.Genre] };
            });
        }
    }
}
