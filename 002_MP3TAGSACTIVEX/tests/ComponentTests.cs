// What the component does, run through AxcMP3Tags as a program calls it. Each test makes its own
// MP3 in a temp folder.
using System.IO;
using Xunit;

namespace MP3_TAGS_ACTIVEX.Tests {

    /// <summary>
    /// Runs the tags component through AxcMP3Tags as a program would: the first two tests change
    /// ID3v2 frames, call Update, then reopen the file with a new component to check what reached
    /// disk, while the last compares the statuses Init returns.
    /// </summary>
    public class ComponentTests {

        private static string NewMp3() {
            // Twenty 417-byte blocks, each starting with the same four header bytes and otherwise
            // zero, so the file holds no tag until a test writes one.
            byte[] frames = new byte[20 * 417];
            for (int i = 0; i < 20; i++) {
                frames[i * 417] = 0xFF;
                frames[i * 417 + 1] = 0xFB;
                frames[i * 417 + 2] = 0x90;
                frames[i * 417 + 3] = 0x64;
            }
            string folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());
            Directory.CreateDirectory(folder);
            string file = Path.Combine(folder, "song.mp3");
            File.WriteAllBytes(file, frames);
            return file;
        }

        private static cMP3ID3v2 StartedID3v2(string mp3) {
            AxMP3_TAGS_ACTIVEX.AxcMP3Tags tags = new AxMP3_TAGS_ACTIVEX.AxcMP3Tags();
            string key = "Trial Mode.";
            // The returned status is not checked; setting MP3File afterwards reads the file's
            // ID3v2 tag into the object.
            tags.Init(ref key);
            tags.cID3v2.MP3File = mp3;
            return tags.cID3v2;
        }

        [Fact]
        public void FrameCallsAreWrittenByUpdate() {
            string mp3 = NewMp3();
            cMP3ID3v2 v2 = StartedID3v2(mp3);
            object artist = "TPE1";
            v2.AddTag("TPE1", "First");
            v2.AddTag("TPE1", "Second");
            v2.AddTag("TCOM", "Composer");
            // AddTag appends to the frame's values, so two TPE1 calls give a count of 2.
            Assert.Equal(2, v2.get_TagsInFrame(ref artist));
            // Removing index 0 drops "First", leaving "Second" as the whole Artist text.
            v2.RemoveTag("TPE1", 0);
            Assert.Equal("Second", v2.Artist);
            v2.Update();

            // A fresh component rereads the file, so these checks see only what Update wrote.
            v2 = StartedID3v2(mp3);
            Assert.Equal(1, v2.get_TagsInFrame(ref artist));
            Assert.Equal("Second", v2.Artist);
            Assert.Equal("Composer", v2.Composer);
        }

        [Fact]
        public void RemoveFrameTakesEveryValueOfThatFrame() {
            string mp3 = NewMp3();
            cMP3ID3v2 v2 = StartedID3v2(mp3);
            v2.AddTag("TCOM", "One");
            v2.AddTag("TCOM", "Two");
            v2.Title = "Title";
            v2.Update();

            v2 = StartedID3v2(mp3);
            object composer = "TCOM";
            // One call takes both TCOM values, where RemoveTag takes one value by index.
            v2.RemoveFrame(ref composer);
            Assert.Equal(0, v2.get_TagsInFrame(ref composer));
            v2.Update();

            v2 = StartedID3v2(mp3);
            Assert.Equal(0, v2.get_TagsInFrame(ref composer));
            // With no TCOM frame Composer reads as an empty string.
            Assert.Equal("", v2.Composer);
            Assert.Equal("Title", v2.Title);
        }

        [Fact]
        public void InitGivesTheTrialStatusForEveryKey() {
            AxMP3_TAGS_ACTIVEX.AxcMP3Tags tags = new AxMP3_TAGS_ACTIVEX.AxcMP3Tags();
            string trial = "Trial Mode.";
            string other = "ABCD-EFGH-1234";
            string empty = "";
            int status = tags.Init(ref trial);
            // Any key, even an empty one, gives the trial key's status.
            Assert.Equal(status, tags.Init(ref other));
            Assert.Equal(status, tags.Init(ref empty));
        }
    }
}
