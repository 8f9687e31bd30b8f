/*
 * Lists recorder status codes in one int-backed set: NOT_READY sits at -1, below the rest, and a
 * COM-hidden alias shares 0 with READY, so a default-initialized field reads as READY.
 */
namespace AMP3DJLib {
    public enum enumRecorderStates : int {
        RECORD_STATUS_NOT_READY = -1,
        [System.Runtime.InteropServices.TypeLibVar(System.Runtime.InteropServices.TypeLibVarFlags.FHidden)]
        RECORD_STATUS_NONE = 0,
        RECORD_STATUS_READY = 0,
        RECORD_STATUS_RECORDING = 1,
        RECORD_STATUS_SILENT = 2,
        RECORD_STATUS_CD_RIPPING = 3,
        RECORD_STATUS_PAUSED = 4,
        RECORD_STATUS_PLAYING = 5,
        RECORD_STATUS_PLAYING_PAUSED = 6,
        RECORD_STATUS_RECORDING_URL = 7,
        RECORD_STATUS_RECORDING_FILE = 8,
        RECORD_STATUS_RECORDING_MEMORY = 9,
        RECORD_STATUS_RECORDING_CLIPBOARD = 10,
    }
}
