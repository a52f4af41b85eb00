// Part of the stand-in for the MP3 tags ActiveX component: reads and writes one version's tag of
// an MP3 file through TagLibSharp.
namespace MP3TagsStandIn {

    internal static class TagFile {

        /// <summary>
        /// The file's tag of that version, or null where the file has none. (TagLib fills a tag
        /// that is not on disk from the other version's.)
        /// </summary>
        public static TagLib.Tag Read(string path, TagLib.TagTypes version) {
            using (TagLib.File file = TagLib.File.Create(path)) {
                return (file.TagTypesOnDisk & version) == 0 ? null : file.GetTag(version, false);
            }
        }

        /// <summary>
        /// Opens the file afresh, lets write fill its tag of that version, and saves it. TagLib
        /// makes every tag an MP3 file can hold, filled from the others; those that were not on
        /// disk start empty or stay off it.
        /// </summary>
        public static void Write(string path, TagLib.TagTypes version, System.Action<TagLib.Tag> write) {
            using (TagLib.File file = TagLib.File.Create(path)) {
                TagLib.Tag tag = file.GetTag(version, true);
                if ((file.TagTypesOnDisk & version) == 0) {
                    tag.Clear();
                }
                write(tag);
                file.RemoveTags(TagLib.TagTypes.AllTags & ~version & ~file.TagTypesOnDisk);
                file.Save();
            }
        }
    }
}
