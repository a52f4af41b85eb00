// Stand-in for the MP3 tags ActiveX component, a Windows-only native control that can't be had
// here. CreateObject("MP3_TAGS_ACTIVEX.cMP3Tags") finds it by its ProgId; TagLibSharp does the tag work.
namespace MP3TagsStandIn {

    [System.Runtime.InteropServices.ProgId("MP3_TAGS_ACTIVEX.cMP3Tags")]
    public class MP3TagsComponent : MP3_TAGS_ACTIVEX.cMP3Tags {

        /// <summary>
        /// The status Init gives. No key is a licence here, so every start is a trial start.
        /// </summary>
        public const int TrialMode = 1;

        private readonly ID3v1Tags v1 = new ID3v1Tags();

        private readonly ID3v2Tags v2 = new ID3v2Tags();

        // Mono sets up the vtable of _cMP3Tags by name, so its gap members need a body here.
        public virtual void _VtblGap7_482() {
        }

        public virtual void _VtblGap490() {
        }

        public virtual void _VtblGap493() {
        }

        public int Init(ref string sKey) {
            return TrialMode;
        }

        public int DeInit() {
            return 0;
        }

        public MP3_TAGS_ACTIVEX.cMP3ID3v1 cID3v1 {
            get { return this.v1; }
        }

        public MP3_TAGS_ACTIVEX.cMP3ID3v2 cID3v2 {
            get { return this.v2; }
        }
    }
}
