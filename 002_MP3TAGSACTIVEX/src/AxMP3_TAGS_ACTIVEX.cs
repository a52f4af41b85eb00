namespace AxMP3_TAGS_ACTIVEX {

    /// <summary>
    /// Hosts the tags component on a form. It is a plain Control rather than an AxHost, since an
    /// AxHost can't create its handle without COM; the component is made by its ProgId and every
    /// call is forwarded to it.
    /// </summary>
    public class AxcMP3Tags : System.Windows.Forms.Control, System.ComponentModel.ISupportInitialize {

        private MP3_TAGS_ACTIVEX._cMP3Tags ocx;

        public AxcMP3Tags() {
            this.ocx = ((MP3_TAGS_ACTIVEX._cMP3Tags)(Microsoft.VisualBasic.Interaction.CreateObject("MP3_TAGS_ACTIVEX.cMP3Tags")));
        }

        /// <summary>
        /// The state the designer persisted for the component.
        /// </summary>
        public System.Windows.Forms.AxHost.State OcxState { get; set; }

        public virtual MP3_TAGS_ACTIVEX.cMP3ID3v1 cID3v1 {
            get { return this.ocx.cID3v1; }
        }

        public virtual MP3_TAGS_ACTIVEX.cMP3ID3v2 cID3v2 {
            get { return this.ocx.cID3v2; }
        }

        public virtual int Init(ref string sKey) {
            return this.ocx.Init(ref sKey);
        }

        public virtual int DeInit() {
            return this.ocx.DeInit();
        }

        public void BeginInit() {
        }

        public void EndInit() {
        }
    }
}
