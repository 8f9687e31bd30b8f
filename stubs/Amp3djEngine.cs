// Stand-in for the Amp3dj engine (the control behind AxAmp3dj), which can't be had here: only
// the members the program calls, with the signatures of _DAmp3dj; StandIn turns it into that
// interface. LoadSound reads the file's tags with Debian's ffprobe and GetFileTagField answers
// from them; there is no playback. The CD drive is a device and CDDB a server, so they are a
// plain stand-in: one drive, holding the folder the program was started in (its current
// directory, as a file manager's right-click menu starts it in the folder of the chosen files);
// its letter is the first character of that folder's path, its tracks are the .cda files in it
// in name order (read by content: each holds real audio with tags), and the CDDB answer comes
// from those files' own tags: artist, album, year and genre from the first track, each track's
// title from its own. Events reach the sink (the wrapper's multicaster) on the UI thread, after
// the call that causes them has returned.
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Runtime.Serialization.Json;
using System.Text;
using System.Windows.Forms;
using System.Xml;
using System.Xml.Linq;
using AMP3DJLib;

namespace Stubs
{
    internal class Amp3djEngine
    {
        readonly Control control;
        readonly _DAmp3djEvents sink;
        readonly Dictionary<short, Dictionary<string, string>> playerTags = new Dictionary<short, Dictionary<string, string>>();
        List<Dictionary<string, string>> cdTracks = new List<Dictionary<string, string>>();

        public Amp3djEngine(Control control, _DAmp3djEvents sink)
        {
            this.control = control;
            this.sink = sink;
        }

        public short InitDJSystem(short nTotalPlayers, int hWndParent, short nOutput0, short nOutput1, short nOutput2, short nOutput3)
        {
            return 0;
        }

        public enumErrorCodes SetSmoothingTimeLength(short nPlayer, int nTimeLengthOnPlay, int nTimeLengthOnStop)
        {
            return enumErrorCodes.ERR_NOERROR;
        }

        public enumErrorCodes LoadSound(short nPlayer, string strFilename)
        {
            Dictionary<string, string> tags = ReadTags(strFilename);
            if (tags == null)
                return enumErrorCodes.ERR_INVALID_FILE;
            playerTags[nPlayer] = tags;
            control.BeginInvoke(new Action(() => sink.SoundLoaded(nPlayer, 0)));
            return enumErrorCodes.ERR_NOERROR;
        }

        public string GetFileTagField(short nPlayer, enumTagFields nField)
        {
            Dictionary<string, string> tags;
            if (!playerTags.TryGetValue(nPlayer, out tags))
                return "";
            switch (nField)
            {
                case enumTagFields.TAG_FIELD_TITLE: return Tag(tags, "title");
                case enumTagFields.TAG_FIELD_ARTIST: return Tag(tags, "artist");
                case enumTagFields.TAG_FIELD_ALBUM: return Tag(tags, "album");
                case enumTagFields.TAG_FIELD_YEAR: return Tag(tags, "date", "year");
                case enumTagFields.TAG_FIELD_COMMENT: return Tag(tags, "comment");
                case enumTagFields.TAG_FIELD_TRACK: return Tag(tags, "track");
                case enumTagFields.TAG_FIELD_GENRE_STRING: return Tag(tags, "genre");
                default: return "";
            }
        }

        public enumErrorCodes StopSound(short nPlayer)
        {
            return enumErrorCodes.ERR_NOERROR;
        }

        public enumErrorCodes CloseSound(short nPlayer)
        {
            playerTags.Remove(nPlayer);
            return enumErrorCodes.ERR_NOERROR;
        }

        public void EnableCdMonitor(enumBoolean bEnable)
        {
        }

        public short GetCdDrivesCount()
        {
            return 1;
        }

        public string GetCdDriveLetter(short nCdDriveIndex)
        {
            return nCdDriveIndex == 0 ? DriveFolder().Replace('/', '\\').Substring(0, 1) : "";
        }

        public enumErrorCodes CddbRequestServersList()
        {
            control.BeginInvoke(new Action(() => sink.CddbServersListAvailable(1)));
            return enumErrorCodes.ERR_NOERROR;
        }

        public enumErrorCodes CddbRequestAlbumInfo(short nCdDriveIndex, short nServerIndex)
        {
            if (nCdDriveIndex != 0)
                return enumErrorCodes.ERR_INVALID_CD_DRIVE;
            cdTracks = Directory.GetFiles(DriveFolder(), "*.cda").OrderBy(f => f, StringComparer.OrdinalIgnoreCase)
                .Select(f => ReadTags(f) ?? new Dictionary<string, string>()).ToList();
            enumBoolean found = cdTracks.Count > 0 ? enumBoolean.BOOL_TRUE : enumBoolean.BOOL_FALSE;
            control.BeginInvoke(new Action(() => sink.CddbAlbumInfoAvailable(nCdDriveIndex, found)));
            return enumErrorCodes.ERR_NOERROR;
        }

        public string CddbGetAlbumInfo(short nCdDriveIndex, enumCddbAlbumInfo nInfo)
        {
            if (nCdDriveIndex != 0 || cdTracks.Count == 0)
                return "";
            switch (nInfo)
            {
                case enumCddbAlbumInfo.CDDB_ALBUM_TITLE: return Tag(cdTracks[0], "album");
                case enumCddbAlbumInfo.CDDB_ALBUM_ARTIST: return Tag(cdTracks[0], "artist");
                case enumCddbAlbumInfo.CDDB_ALBUM_YEAR: return Tag(cdTracks[0], "date", "year");
                case enumCddbAlbumInfo.CDDB_ALBUM_GENRE: return Tag(cdTracks[0], "genre");
                default: return "";
            }
        }

        /// <summary>nTrack counts from 0, like the drive and server indexes.</summary>
        public string CddbGetTrackTitle(short nCdDriveIndex, short nTrack)
        {
            if (nCdDriveIndex != 0 || nTrack < 0 || nTrack >= cdTracks.Count)
                return "";
            return Tag(cdTracks[nTrack], "title");
        }

        static string DriveFolder()
        {
            return Environment.CurrentDirectory;
        }

        static string Tag(Dictionary<string, string> tags, params string[] keys)
        {
            string value;
            foreach (string key in keys)
                if (tags.TryGetValue(key, out value))
                    return value;
            return "";
        }

        /// <summary>
        /// The tags of format.tags and streams[0].tags (where OGG keeps them), keys in any case;
        /// null when ffprobe can't read the file.
        /// </summary>
        static Dictionary<string, string> ReadTags(string path)
        {
            var start = new ProcessStartInfo("ffprobe", "-v quiet -print_format json -show_format -show_streams \"" + path.Replace('\\', Path.DirectorySeparatorChar) + "\"")
            {
                UseShellExecute = false,
                RedirectStandardOutput = true,
                StandardOutputEncoding = Encoding.UTF8
            };
            string json;
            using (Process ffprobe = Process.Start(start))
            {
                json = ffprobe.StandardOutput.ReadToEnd();
                ffprobe.WaitForExit();
                if (ffprobe.ExitCode != 0)
                    return null;
            }
            XElement root;
            using (XmlDictionaryReader reader = JsonReaderWriterFactory.CreateJsonReader(Encoding.UTF8.GetBytes(json), XmlDictionaryReaderQuotas.Max))
                root = XElement.Load(reader);
            var tags = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
            var blocks = new[] { root.Element("format"), root.Element("streams")?.Elements().FirstOrDefault() };
            foreach (XElement block in blocks)
                foreach (XElement tag in block?.Element("tags")?.Elements() ?? Enumerable.Empty<XElement>())
                {
                    string key = (string)tag.Attribute("item") ?? tag.Name.LocalName;
                    if (!tags.ContainsKey(key))
                        tags[key] = tag.Value;
                }
            return tags;
        }
    }
}
