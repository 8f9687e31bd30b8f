// Stand-in for the licence control's ActiveX wrapper, which this project does not have.
// It is a licence check that never passes: every copy is "Not Registered", it has no key and
// no registration number, and it counts the free conversions down in its own file in the
// folder given by SetPath. After a check, NumUses counts the conversion being checked
// (1: the last free one, 0: none). Nothing in it raises the count.
using System;
using System.ComponentModel;
using System.IO;
using System.Windows.Forms;

namespace AxVBOLock
{
    public class AxLockIt : Control, ISupportInitialize
    {
        const int FreeUses = 9;
        const string UsesFile = "uses.dat";
        string path = "";
        bool unrecorded;
        int? atCheck;

        public AxHost.State OcxState { get; set; }
        public bool Hidden { get; set; }

        public void BeginInit() { }
        public void EndInit() { }

        public void SetPath(string folder)
        {
            path = folder;
        }

        /// <summary>
        /// Each check uses up one free conversion; the count stops at zero. A use that can't be
        /// recorded leaves none.
        /// </summary>
        public int GetTrialStatus()
        {
            int left = unrecorded ? 0 : Kept;
            atCheck = left;
            if (left > 0)
            {
                try
                {
                    Directory.CreateDirectory(path);
                    File.WriteAllText(Path.Combine(path, UsesFile), (left - 1).ToString());
                }
                catch (Exception)
                {
                    unrecorded = true;
                }
            }
            return 0;
        }

        public string GetUserName()
        {
            return "Not Registered";
        }

        public string GetRegNumber()
        {
            return "";
        }

        /// <summary>The free conversions left, the one being checked included: what the file kept before the last check, or before any check what it keeps now.</summary>
        public int NumUses
        {
            get
            {
                if (unrecorded) return 0;
                return atCheck ?? Kept;
            }
        }

        /// <summary>The number in the file (never above the full count; none if unreadable), or the full count where no file is kept yet.</summary>
        int Kept
        {
            get
            {
                string file = Path.Combine(path, UsesFile);
                int left;
                if (!File.Exists(file)) return FreeUses;
                if (!int.TryParse(File.ReadAllText(file).Trim(), out left)) return 0;
                return Math.Max(0, Math.Min(left, FreeUses));
            }
        }
    }
}
