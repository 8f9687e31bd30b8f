// Stand-in for the sound editor ActiveX control's engine, which this machine cannot have: only the
// members the program calls. It does the work with Debian's ffmpeg (decoding, trimming,
// resampling, encoding) and lame (MP3, whose CustomString holds LAME switches), and reports to
// the wrapper's event sink on the UI thread after each call has returned, as the control does.
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;
using System.Threading;
using System.Windows.Forms;
using ACTIVESOUNDEDITORLib;

namespace Stubs
{
    /// <summary>
    /// Decodes a source with ffmpeg into a temporary 32-bit PCM WAV on a background thread, then
    /// encodes a millisecond range of it, trimmed and optionally resampled, to a target: MP3 goes
    /// through a 16-bit WAV and lame with MP3.CustomString's switches, and other formats use
    /// Formats.Encoder's ffmpeg switches. Progress is ffmpeg's out_time_us over the expected
    /// length, so 5,000,000 µs of a 10,000 ms range gives 50, and events reach the sink through the
    /// host's BeginInvoke. Cancel sets a flag shared with the worker and kills the running process,
    /// after which Run fails. Export needs a finished load, else it returns ERR_SOUND_NOT_LOADED.
    /// </summary>
    internal class SoundEditorEngine
    {
        readonly Control host;
        readonly _DActiveSoundEditorEvents sink;
        readonly Formats formats = new Formats();
        string source, loadedFile;
        int duration;
        Process running;
        volatile bool cancelled;

        public SoundEditorEngine(Control host, _DActiveSoundEditorEvents sink)
        {
            this.host = host;
            this.sink = sink;
            EncodeFormats = StandIn.For<EncodeFormats>(formats);
        }

        public EncodeFormats EncodeFormats { get; set; }

        public int InitEditor(int hWndParent) { return 0; }

        public int SetLoadingMode(int nMode) { return 0; }

        public int GetSoundDuration() { return duration; }

        public int CloseSound()
        {
            if (loadedFile != null) File.Delete(loadedFile);
            loadedFile = null;
            duration = 0;
            return 0;
        }

        /// <summary>Decodes the file into a work copy; SoundLoadingPerc and SoundLoadingDone follow.</summary>
        public int LoadSound(string strPathname)
        {
            string path = LocalPath(strPathname);
            if (!File.Exists(path)) return (int)enumErrorCodes.ERR_INVALID_FILE;
            CloseSound();
            source = path;
            string work = Path.Combine(Path.GetTempPath(), "soundeditor-" + Guid.NewGuid().ToString("N") + ".wav");
            int total = (int)(ParseSeconds(Probe(source, "format=duration")) * 1000);
            cancelled = false;
            Start(() =>
            {
                bool ok = Run("ffmpeg", new[] { "-i", source, "-vn", "-acodec", "pcm_s32le", "-f", "wav", work }, total,
                    p => Post(() => sink.SoundLoadingPerc((short)p)));
                if (ok)
                {
                    loadedFile = work;
                    duration = (int)(ParseSeconds(Probe(work, "format=duration")) * 1000);
                }
                else File.Delete(work);
                Post(() => sink.SoundLoadingDone(ok ? enumBoolean.BOOL_TRUE : enumBoolean.BOOL_FALSE));
            });
            return 0;
        }

        public int LoadSoundCancel() { return Cancel(); }

        public int ExportSoundCancel() { return Cancel(); }

        /// <summary>
        /// Encodes the range from nStartPosition to nEndPosition (ms; -1 for the end) of the loaded
        /// sound into strPathname, in the format and with the settings of EncodeFormats.
        /// </summary>
        public int ExportToFile(int nFrequency, int nChannels, int nReserved, int nStartPosition, int nEndPosition, string strPathname)
        {
            if (loadedFile == null) return (int)enumErrorCodes.ERR_SOUND_NOT_LOADED;
            string target = LocalPath(strPathname);
            var input = new List<string> { "-i", loadedFile, "-map_metadata", "-1", "-ss", Seconds(nStartPosition) };
            if (nEndPosition >= 0) input.AddRange(new[] { "-to", Seconds(nEndPosition) });
            if (nFrequency > 0) input.AddRange(new[] { "-ar", nFrequency.ToString() });
            if (nChannels > 0) input.AddRange(new[] { "-ac", nChannels.ToString() });
            int total = (nEndPosition >= 0 ? nEndPosition : duration) - nStartPosition;
            cancelled = false;
            Post(() => sink.SoundExportStarted());
            Start(() =>
            {
                Action<int> perc = p => Post(() => sink.SoundExportPerc(p));
                bool ok;
                if (formats.FormatToUse == (int)enumEncodingFormats.ENCODING_FORMAT_MP3)
                {
                    string pcm = Path.Combine(Path.GetTempPath(), "soundeditor-" + Guid.NewGuid().ToString("N") + ".wav");
                    // An empty title is left to the encoder, which takes the source's own: the
                    // container's, else the first stream's (Ogg keeps its tags there).
                    List<string> lame = Switches(formats.MP3.CustomString);
                    int titleIndex = lame.IndexOf("--tt") + 1;
                    if (titleIndex > 0 && titleIndex < lame.Count && lame[titleIndex] == "")
                    {
                        lame[titleIndex] = Probe(source, "format_tags=title");
                        if (lame[titleIndex] == "") lame[titleIndex] = Probe(source, "stream_tags=title").Split('\n')[0].Trim();
                    }
                    ok = Run("ffmpeg", input.Concat(new[] { "-acodec", "pcm_s16le", pcm }), total, p => perc(p / 2))
                        && Run("lame", lame.Concat(new[] { pcm, target }), 0, null);
                    File.Delete(pcm);
                }
                else ok = Run("ffmpeg", input.Concat(formats.Encoder()).Concat(new[] { target }), total, perc);
                if (!ok) File.Delete(target);
                Post(() => sink.SoundExportDone(ok ? enumErrorCodes.ERR_NOERROR : enumErrorCodes.ERR_CANNOT_CREATE_FILE));
            });
            return 0;
        }

        int Cancel()
        {
            cancelled = true;
            Process p = running;
            try { if (p != null && !p.HasExited) p.Kill(); } catch (InvalidOperationException) { }
            return 0;
        }

        void Post(Action action)
        {
            host.BeginInvoke(action);
        }

        static void Start(ThreadStart work)
        {
            new Thread(work) { IsBackground = true }.Start();
        }

        /// <summary>The program names files with backslashes; the tools here want slashes.</summary>
        static string LocalPath(string path)
        {
            return path.Replace('\\', '/');
        }

        static string Seconds(int ms)
        {
            return (ms / 1000.0).ToString("0.000", CultureInfo.InvariantCulture);
        }

        /// <summary>One entry of a sound file, such as format=duration, from ffprobe; "" where there is none.</summary>
        static string Probe(string file, string entry)
        {
            var output = new StringBuilder();
            Run("ffprobe", new[] { "-v", "error", "-show_entries", entry, "-of", "default=nw=1:nk=1", file }, 0, null, output);
            return output.ToString().Trim();
        }

        static double ParseSeconds(string text)
        {
            double seconds;
            return double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, out seconds) ? seconds : 0;
        }

        bool Run(string tool, IEnumerable<string> args, int totalMs, Action<int> progress)
        {
            if (cancelled) return false;
            if (tool == "ffmpeg") args = new[] { "-y", "-v", "error", "-nostdin", "-progress", "pipe:1" }.Concat(args);
            return Run(tool, args, totalMs, progress, null, p => running = p) && !cancelled;
        }

        static bool Run(string tool, IEnumerable<string> args, int totalMs, Action<int> progress, StringBuilder output, Action<Process> started = null)
        {
            var info = new ProcessStartInfo(tool, string.Join(" ", args.Select(Quote)))
            {
                UseShellExecute = false,
                RedirectStandardOutput = true,
                RedirectStandardError = true
            };
            using (Process p = Process.Start(info))
            {
                if (started != null) started(p);
                p.ErrorDataReceived += (s, e) => { };
                p.BeginErrorReadLine();
                string line;
                while ((line = p.StandardOutput.ReadLine()) != null)
                {
                    if (output != null) output.AppendLine(line);
                    long us;
                    if (progress != null && totalMs > 0 && line.StartsWith("out_time_us=") && long.TryParse(line.Substring(12), out us))
                        progress((int)Math.Min(100, Math.Max(0, us / 10 / totalMs)));
                }
                p.WaitForExit();
                if (progress != null && p.ExitCode == 0) progress(100);
                return p.ExitCode == 0;
            }
        }

        static string Quote(string arg)
        {
            return "\"" + arg.Replace("\\", "\\\\").Replace("\"", "\\\"") + "\"";
        }

        /// <summary>Splits a switch string as a command line does: spaces part words, quotes join them.</summary>
        internal static List<string> Switches(string text)
        {
            var words = new List<string>();
            var word = new StringBuilder();
            bool quoted = false, any = false;
            foreach (char c in text ?? "")
            {
                if (c == '"') { quoted = !quoted; any = true; }
                else if (c == ' ' && !quoted)
                {
                    if (any || word.Length > 0) words.Add(word.ToString());
                    word.Clear();
                    any = false;
                }
                else word.Append(c);
            }
            if (any || word.Length > 0) words.Add(word.ToString());
            return words;
        }

        /// <summary>EncodeFormats: the output format and each format's settings that the program sets.</summary>
        internal class Formats
        {
            public readonly Settings MP3 = new Settings(), AAC = new Settings(), OGG = new Settings(), AU = new Settings(),
                WAV = new Settings(), AIFF = new Settings(), FLAC = new Settings();
            public readonly WmaSettings WMA = new WmaSettings();

            public int FormatToUse { get; set; }

            public EncodeMP3 get_MP3() { return StandIn.For<EncodeMP3>(MP3); }
            public EncodeAAC get_AAC() { return StandIn.For<EncodeAAC>(AAC); }
            public EncodeOGG get_OGG() { return StandIn.For<EncodeOGG>(OGG); }
            public EncodeAU get_AU() { return StandIn.For<EncodeAU>(AU); }
            public EncodeWAV get_WAV() { return StandIn.For<EncodeWAV>(WAV); }
            public EncodeAIFF get_AIFF() { return StandIn.For<EncodeAIFF>(AIFF); }
            public EncodeWMA get_WMA() { return StandIn.For<EncodeWMA>(WMA); }
            public EncodeFLAC get_FLAC() { return StandIn.For<EncodeFLAC>(FLAC); }

            /// <summary>The ffmpeg switches that encode to FormatToUse with its settings.</summary>
            public IEnumerable<string> Encoder()
            {
                switch ((enumEncodingFormats)FormatToUse)
                {
                    case enumEncodingFormats.ENCODING_FORMAT_WAV:
                        string[] wav = { "pcm_u8", "pcm_s16le", "pcm_s24le", "pcm_s32le", "pcm_f32le", "pcm_mulaw", "pcm_alaw", "adpcm_ima_wav", "adpcm_ms", "libgsm_ms" };
                        // ffmpeg's GSM encoder takes 8,000 Hz alone, so GSM is encoded at that rate.
                        return new[] { "-acodec", wav[WAV.EncodeMode], "-f", "wav" }.Concat(WAV.EncodeMode == 9 ? new[] { "-ar", "8000" } : new string[0]);
                    case enumEncodingFormats.ENCODING_FORMAT_AIFF:
                        string[] aiff = { "pcm_u8", "pcm_s8", "pcm_s16be", "pcm_s24be", "pcm_s32be", "pcm_f32be", "pcm_mulaw", "pcm_alaw", "gsm" };
                        return new[] { "-acodec", aiff[AIFF.EncodeMode], "-f", "aiff" };
                    case enumEncodingFormats.ENCODING_FORMAT_AU:
                        string[] au = { "pcm_s8", "pcm_s16be", "pcm_s24be", "pcm_s32be", "pcm_f32be", "pcm_f64be", "pcm_mulaw", "pcm_alaw" };
                        return new[] { "-acodec", au[AU.EncodeMode], "-f", "au" };
                    case enumEncodingFormats.ENCODING_FORMAT_OGG:
                        return new[] { "-acodec", "libvorbis" }.Concat(Tagged(OGG.CustomString, new Dictionary<string, string>
                        {
                            { "--bitrate", "-b:a {0}k" }, { "--quality", "-q:a {0}" }, { "--title", "title" }, { "--album", "album" },
                            { "--artist", "artist" }, { "--tracknum", "track" }, { "--genre", "genre" }, { "--date", "date" }
                        })).Concat(new[] { "-f", "ogg" });
                    case enumEncodingFormats.ENCODING_FORMAT_AAC:
                        var aac = new[] { "-acodec", "aac" }.Concat(Tagged(AAC.CustomString, new Dictionary<string, string>
                        {
                            { "-b", "-b:a {0}k" }, { "-q", "-q:a {1}" }, { "--artist", "artist" }, { "--title", "title" }, { "--album", "album" },
                            { "--genre", "genre" }, { "--track", "track" }, { "--comment", "comment" }, { "--year", "date" }
                        }));
                        if (AAC.EncodeMode == (int)enumAacEncodeModes.AAC_ENCODE_VBR_QUALITY)
                            aac = aac.Concat(new[] { "-q:a", (AAC.Quality / 100.0).ToString(CultureInfo.InvariantCulture) });
                        return aac.Concat(AAC.WrapInMP4 ? new[] { "-f", "ipod" } : new[] { "-f", "adts" });
                    case enumEncodingFormats.ENCODING_FORMAT_WMA:
                        return new[] { "-acodec", "wmav2", "-b:a", WMA.Bitrate() + "k", "-ar", WMA.Frequency().ToString(), "-f", "asf" };
                    case enumEncodingFormats.ENCODING_FORMAT_FLAC:
                        return new[] { "-acodec", "flac", "-sample_fmt", FLAC.EncodeMode < 2 ? "s16" : "s32", "-f", "flac" };
                    default:
                        throw new NotImplementedException("EncodeFormats.FormatToUse " + FormatToUse);
                }
            }

            /// <summary>
            /// Turns an encoder switch string into ffmpeg switches: a rate switch's number (the
            /// digits its value starts with) goes into its pattern as {0}, and a hundredth of it as
            /// {1}; a tag switch's value goes into -metadata.
            /// </summary>
            static IEnumerable<string> Tagged(string custom, Dictionary<string, string> map)
            {
                List<string> words = Switches(custom);
                for (int i = 0; i + 1 < words.Count; i++)
                {
                    string pattern;
                    if (!map.TryGetValue(words[i], out pattern)) continue;
                    string value = words[++i];
                    if (pattern.StartsWith("-"))
                    {
                        string number = new string(value.TakeWhile(c => char.IsDigit(c) || c == '.').ToArray());
                        double n = double.Parse(number, CultureInfo.InvariantCulture);
                        string[] parts = pattern.Split(' ');
                        yield return parts[0];
                        yield return string.Format(CultureInfo.InvariantCulture, parts[1], n, n / 100);
                    }
                    else if (value.Length > 0)
                    {
                        yield return "-metadata";
                        yield return pattern + "=" + value;
                    }
                }
            }
        }

        /// <summary>One format's settings, as the program sets them.</summary>
        internal class Settings
        {
            public int EncodeMode { get; set; }
            public string CustomString { get; set; }
            public int Quality { get; set; }
            public bool WrapInMP4 { get; set; }
        }

        /// <summary>
        /// The WMA settings and the encoder's profiles: frequency, channels, then a VBR quality
        /// (Q) or CBR kbps each; the Pro profiles are 24-bit CBR. ffmpeg's WMA encoder has no
        /// quality mode, so a quality profile is encoded at twice its quality in kbps; it takes
        /// no less than 24 kbps and no more than 48,000 Hz, so profiles beyond are encoded at those.
        /// </summary>
        internal class WmaSettings : Settings
        {
            static readonly string[] Standard =
            {
                "48000 2 Q98 Q90", "44100 2 Q98 Q90 Q75 Q50 Q25 Q10", "48000 2 192 160 128 96 64",
                "44100 2 320 256 192 160 128 96 80 64 48 32", "44100 1 48 32 20", "32000 2 48 40 32", "32000 1 20",
                "22050 2 32 22 20", "22050 1 20 16", "16000 2 20 16", "16000 1 16 12 10", "11025 1 10 8",
                "8000 2 12", "8000 1 8 6 5"
            };
            static readonly string[] Pro = { "48000 2 440 384 256 192 128", "44100 2 440 384 256 192 128", "96000 2 440 384 256 192 128" };

            public short ProfileIndex { get; set; }

            static string[] Profile(string[] table, int index)
            {
                foreach (string row in table)
                {
                    string[] cells = row.Split(' ');
                    if (index < cells.Length - 2) return new[] { cells[0], cells[1], cells[index + 2] };
                    index -= cells.Length - 2;
                }
                return null;
            }

            static int Count(string[] table)
            {
                return table.Sum(row => row.Split(' ').Length - 2);
            }

            public short GetEncodingProfileCount() { return (short)Count(Standard); }

            public short GetEncodingProfileProCount() { return (short)Count(Pro); }

            public string GetEncodingProfileInfo(int nIndexProfile, ref int nFrequency, ref int nChannels, ref int nInfo, ref int nEncodeMode)
            {
                string[] p = Profile(Standard, nIndexProfile);
                nFrequency = int.Parse(p[0]);
                nChannels = int.Parse(p[1]);
                nInfo = int.Parse(p[2].TrimStart('Q'));
                nEncodeMode = (int)(p[2].StartsWith("Q") ? enumWmaEncodeModes.WMA_ENCODE_VBR_QUALITY : enumWmaEncodeModes.WMA_ENCODE_CBR);
                return string.Format(CultureInfo.InvariantCulture, "WMA; {0:#,0} Hz; {1}; {2}", nFrequency, nChannels == 1 ? "Mono" : "Stereo",
                    p[2].StartsWith("Q") ? "VBR; Quality " + nInfo : "CBR; " + nInfo + " kbps");
            }

            public string GetEncodingProfileProInfo(int nIndexProfile, ref int nFrequency, ref int nChannels, ref int nBitsPerSample, ref int nInfo, ref int nEncodeMode)
            {
                string[] p = Profile(Pro, nIndexProfile);
                nFrequency = int.Parse(p[0]);
                nChannels = int.Parse(p[1]);
                nBitsPerSample = 24;
                nInfo = int.Parse(p[2]);
                nEncodeMode = (int)enumWmaEncodeModes.WMA_ENCODE_CBR_PRO_24;
                return string.Format(CultureInfo.InvariantCulture, "WMA Pro; 24 bits; {0:#,0} Hz; Stereo; 24 bits; CBR; {1} kbps", nFrequency, nInfo);
            }

            /// <summary>The frequency, channels and info of the profile that EncodeMode and ProfileIndex name.</summary>
            string[] Selected()
            {
                bool pro = EncodeMode == (int)enumWmaEncodeModes.WMA_ENCODE_PROFILE_PRO;
                return Profile(pro ? Pro : Standard, ProfileIndex);
            }

            /// <summary>The kbps of the selected profile.</summary>
            public int Bitrate()
            {
                string info = Selected()[2];
                return Math.Max(24, info.StartsWith("Q") ? 2 * int.Parse(info.Substring(1)) : int.Parse(info));
            }

            /// <summary>The frequency of the selected profile.</summary>
            public int Frequency()
            {
                return Math.Min(48000, int.Parse(Selected()[0]));
            }
        }
    }
}
