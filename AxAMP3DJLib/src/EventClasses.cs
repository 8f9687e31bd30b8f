/*
 * Plain data carriers, one class per event, each bundling that event's arguments into public
 * fields. Every constructor copies its parameters, in order, into the fields of the same names and
 * does nothing else. There is no validation, default or null check, so a field holds exactly what
 * the caller passed. Most classes identify their source by a short nPlayer. The CDDB and CD cover
 * classes carry a drive index or a server count instead, and the casting classes use an int id.
 * All fields stay writable after construction, so a handler can change them.
 */
using System.Windows.Forms;
using AMP3DJLib;

namespace AxAMP3DJLib
{
    /// <summary>
    /// Pairs a player number with an item position in that player's playlist; nItemIndex is a
    /// short, so it cannot hold values above 32767.
    /// </summary>
    public class _DAmp3djEvents_PlayListSoundLoadFailureEvent
    {
        public short nPlayer;
        public short nItemIndex;
        public _DAmp3djEvents_PlayListSoundLoadFailureEvent(short nPlayer, short nItemIndex)
        {
            // The this. qualifier is required because each parameter shadows the field of the same
            // name; a bare nPlayer = nPlayer would assign the parameter to itself and leave the
            // field at its default of 0.
            this.nPlayer = nPlayer;
            this.nItemIndex = nItemIndex;
        }
    }

    /// <summary>
    /// The start, percentage and stop export classes are separate types linked only by their
    /// nPlayer value; no field ties one instance to another.
    /// </summary>
    public class _DAmp3djEvents_ExportToWavStartEvent
    {
        public short nPlayer;
        public _DAmp3djEvents_ExportToWavStartEvent(short nPlayer)
        {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_ExportToWavPercEvent
    {
        public short nPlayer;
        /// <summary>
        /// Stored as given with no clamping, so a value outside 0 to 100 passes through unchanged.
        /// </summary>
        public short nPercentage;
        public _DAmp3djEvents_ExportToWavPercEvent(short nPlayer, short nPercentage)
        {
            this.nPlayer = nPlayer;
            this.nPercentage = nPercentage;
        }
    }

    public class _DAmp3djEvents_ExportToWavStopEvent
    {
        public short nPlayer;
        /// <summary>
        /// Unlike the other numeric fields in the export group, the total size is an int rather
        /// than a short, so it can exceed 32767.
        /// </summary>
        public int nTotalSize;
        public _DAmp3djEvents_ExportToWavStopEvent(short nPlayer, int nTotalSize)
        {
            this.nPlayer = nPlayer;
            this.nTotalSize = nTotalSize;
        }
    }

    public class _DAmp3djEvents_CddbServersListAvailableEvent
    {
        /// <summary>
        /// Carries no player or drive number, only the count.
        /// </summary>
        public short nServersCount;
        public _DAmp3djEvents_CddbServersListAvailableEvent(short nServersCount)
        {
            this.nServersCount = nServersCount;
        }
    }

    public class _DAmp3djEvents_CddbAlbumInfoAvailableEvent
    {
        public short nCdDriveIndex;
        /// <summary>
        /// The success flag is the library's enumBoolean rather than a CLR bool, so a handler must
        /// compare it with that enum's members instead of testing it directly in a condition.
        /// </summary>
        public enumBoolean bSuccess;
        public _DAmp3djEvents_CddbAlbumInfoAvailableEvent(short nCdDriveIndex, enumBoolean bSuccess)
        {
            this.nCdDriveIndex = nCdDriveIndex;
            this.bSuccess = bSuccess;
        }
    }

    public class _DAmp3djEvents_CdCoverURLsAvailableEvent
    {
        public short nCdDriveIndex;
        public _DAmp3djEvents_CdCoverURLsAvailableEvent(short nCdDriveIndex)
        {
            this.nCdDriveIndex = nCdDriveIndex;
        }
    }

    public class _DAmp3djEvents_CdCoverPictureFileAvailableEvent
    {
        public short nCdDriveIndex;
        /// <summary>
        /// Typed as enumCdCoverSizes, so the size arrives as a member of that enum rather than as a
        /// raw number.
        /// </summary>
        public enumCdCoverSizes nSize;
        public _DAmp3djEvents_CdCoverPictureFileAvailableEvent(short nCdDriveIndex, enumCdCoverSizes nSize)
        {
            this.nCdDriveIndex = nCdDriveIndex;
            this.nSize = nSize;
        }
    }

    public class _DAmp3djEvents_SpectrumValueChangeEvent
    {
        /// <summary>
        /// Only the player number is carried; the spectrum values themselves are not part of this
        /// object.
        /// </summary>
        public short nPlayer;
        public _DAmp3djEvents_SpectrumValueChangeEvent(short nPlayer)
        {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_EqualizerLoadedEvent
    {
        public short nPlayer;
        public _DAmp3djEvents_EqualizerLoadedEvent(short nPlayer)
        {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_VstParamChangedEvent
    {
        public short nPlayer;
        public int nIdVST;
        public _DAmp3djEvents_VstParamChangedEvent(short nPlayer, int nIdVST)
        {
            this.nPlayer = nPlayer;
            this.nIdVST = nIdVST;
        }
    }

    public class _DAmp3djEvents_VstEditorResizedEvent
    {
        public short nPlayer;
        public int nIdVST;
        public short nWidth;
        public short nHeight;
        /// <summary>
        /// Width and height are shorts taken as passed; nothing here rejects zero or negative
        /// sizes.
        /// </summary>
        public _DAmp3djEvents_VstEditorResizedEvent(short nPlayer, int nIdVST, short nWidth, short nHeight)
        {
            this.nPlayer = nPlayer;
            this.nIdVST = nIdVST;
            this.nWidth = nWidth;
            this.nHeight = nHeight;
        }
    }

    public class _DAmp3djEvents_BeatsAvailableOfflineEvent
    {
        public short nPlayer;
        public int nBeatsDetected;
        public _DAmp3djEvents_BeatsAvailableOfflineEvent(short nPlayer, int nBeatsDetected)
        {
            this.nPlayer = nPlayer;
            this.nBeatsDetected = nBeatsDetected;
        }
    }

    public class _DAmp3djEvents_BeatDetectedRealTimeEvent
    {
        public short nPlayer;
        public int nBeatPosition;
        public _DAmp3djEvents_BeatDetectedRealTimeEvent(short nPlayer, int nBeatPosition)
        {
            this.nPlayer = nPlayer;
            this.nBeatPosition = nBeatPosition;
        }
    }

    public class _DAmp3djEvents_PlayListLoadStartEvent
    {
        public short nPlayer;
        public _DAmp3djEvents_PlayListLoadStartEvent(short nPlayer)
        {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_PlayListLoadPercEvent
    {
        public short nPlayer;
        public short nPercentage;
        public _DAmp3djEvents_PlayListLoadPercEvent(short nPlayer, short nPercentage)
        {
            this.nPlayer = nPlayer;
            this.nPercentage = nPercentage;
        }
    }

    public class _DAmp3djEvents_PlayListLoadDoneEvent
    {
        public short nPlayer;
        public enumBoolean bSuccess;
        public _DAmp3djEvents_PlayListLoadDoneEvent(short nPlayer, enumBoolean bSuccess)
        {
            this.nPlayer = nPlayer;
            this.bSuccess = bSuccess;
        }
    }

    public class _DAmp3djEvents_CuePointReachedEvent
    {
        public short nPlayer;
        /// <summary>
        /// The cue point name may be null or empty; the constructor stores the reference as it is.
        /// </summary>
        public string strCuePointName;
        public int nPosition;
        public _DAmp3djEvents_CuePointReachedEvent(short nPlayer, string strCuePointName, int nPosition)
        {
            this.nPlayer = nPlayer;
            this.strCuePointName = strCuePointName;
            this.nPosition = nPosition;
        }
    }

    public class _DAmp3djEvents_LrcFileAvailableEvent
    {
        public short nPlayer;
        public enumBoolean bIsEnhanced;
        public _DAmp3djEvents_LrcFileAvailableEvent(short nPlayer, enumBoolean bIsEnhanced)
        {
            this.nPlayer = nPlayer;
            this.bIsEnhanced = bIsEnhanced;
        }
    }

    /// <summary>
    /// Has the same fields and constructor shape as the real-time full-line class below, but is a
    /// distinct type, so an instance of one cannot be used where the other is expected.
    /// </summary>
    public class _DAmp3djEvents_LrcAdvanceTimeLineFullEvent
    {
        public short nPlayer;
        public int nLineIndex;
        public string strLine;
        public int nPosition;
        public _DAmp3djEvents_LrcAdvanceTimeLineFullEvent(short nPlayer, int nLineIndex, string strLine, int nPosition)
        {
            this.nPlayer = nPlayer;
            this.nLineIndex = nLineIndex;
            this.strLine = strLine;
            this.nPosition = nPosition;
        }
    }

    public class _DAmp3djEvents_LrcRealTimeLineFullEvent
    {
        public short nPlayer;
        public int nLineIndex;
        public string strLine;
        public int nPosition;
        public _DAmp3djEvents_LrcRealTimeLineFullEvent(short nPlayer, int nLineIndex, string strLine, int nPosition)
        {
            this.nPlayer = nPlayer;
            this.nLineIndex = nLineIndex;
            this.strLine = strLine;
            this.nPosition = nPosition;
        }
    }

    public class _DAmp3djEvents_LrcRealTimeLinePortionEvent
    {
        public short nPlayer;
        /// <summary>
        /// Named nIndex rather than nLineIndex, and followed by nDuration, which the two full-line
        /// classes lack.
        /// </summary>
        public int nIndex;
        public string strLinePortion;
        public int nPosition;
        public int nDuration;
        public _DAmp3djEvents_LrcRealTimeLinePortionEvent(short nPlayer, int nIndex, string strLinePortion, int nPosition, int nDuration)
        {
            this.nPlayer = nPlayer;
            this.nIndex = nIndex;
            this.strLinePortion = strLinePortion;
            this.nPosition = nPosition;
            this.nDuration = nDuration;
        }
    }

    public class _DAmp3djEvents_SoundDurationChangedEvent
    {
        public short nPlayer;
        /// <summary>
        /// The new duration is a float, unlike the integer positions carried by the other classes.
        /// </summary>
        public float fNewDuration;
        public _DAmp3djEvents_SoundDurationChangedEvent(short nPlayer, float fNewDuration)
        {
            this.nPlayer = nPlayer;
            this.fNewDuration = fNewDuration;
        }
    }

    public class _DAmp3djEvents_CuePointsLoadedEvent
    {
        public short nPlayer;
        public _DAmp3djEvents_CuePointsLoadedEvent(short nPlayer)
        {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_CastingPlayerStartEvent
    {
        /// <summary>
        /// Casting events are keyed by an int id instead of a short player number, so the id can go
        /// beyond the short range used for nPlayer.
        /// </summary>
        public int nCastingUniqueId;
        public _DAmp3djEvents_CastingPlayerStartEvent(int nCastingUniqueId)
        {
            this.nCastingUniqueId = nCastingUniqueId;
        }
    }

    public class _DAmp3djEvents_CastingPlayerPercEvent
    {
        public int nCastingUniqueId;
        /// <summary>
        /// The same kind of short percentage as in the export and playlist-load progress classes,
        /// and likewise stored without any range check.
        /// </summary>
        public short nPercentage;
        public _DAmp3djEvents_CastingPlayerPercEvent(int nCastingUniqueId, short nPercentage)
        {
            this.nCastingUniqueId = nCastingUniqueId;
            this.nPercentage = nPercentage;
        }
    }
}
