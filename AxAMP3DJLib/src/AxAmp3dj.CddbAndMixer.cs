/*
 * Exposes members of a hosted ActiveX control to .NET callers through thin pass-through methods.
 * Each method first checks that the interface reference ocx is set. It then copies its arguments
 * into same-typed locals, calls the member of the same name on ocx, and returns that call's result
 * unchanged. The forwarded calls span speaker routing, recorder input, WAV export, CD and Cddb
 * lookups, tempo and pitch readouts, equalizer and pre-amplifier settings, mixer volume and mute,
 * and triggers. No method keeps state of its own: all state lives in the control behind ocx, so
 * any required order between calls is decided there and is not checked in this class.
 */
namespace AxAMP3DJLib {
    using System.Windows.Forms;


    public partial class AxAmp3dj : AxHost {
    
        public virtual void SetNetAgent(string strNetAgent) {
            // This null guard opens every method in the class. It raises
            // InvalidActiveXStateException, tagged with the method's name and
            // ActiveXInvokeKind.MethodInvoke, instead of letting the call fail with a
            // NullReferenceException. The name is a string literal, so it must be updated by hand
            // if the method is renamed.
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("SetNetAgent", ActiveXInvokeKind.MethodInvoke);
            }
            // The agent string is forwarded as-is. The method is void, so unlike the
            // enumErrorCodes methods it gives the caller no status code to check.
            ocx.SetNetAgent(strNetAgent);
        }
    
        public virtual short GetPlayerSpeakersCount(short nPlayer) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetPlayerSpeakersCount", ActiveXInvokeKind.MethodInvoke);
            }
            // Copying into p1 changes nothing because the local has the parameter's own type. The
            // same copy-then-call pattern repeats in every method below.
            short p1 = nPlayer;
            // The count comes straight from the control for the given player. The wrapper does not
            // check nPlayer against GetMaxAvailablePlayers.
            short retVal = ocx.GetPlayerSpeakersCount(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes SetPlayerSpeaker(short nPlayer, AMP3DJLib.enumSpeakers nSpeaker) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("SetPlayerSpeaker", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            // This cast converts enumSpeakers to the same type, so it is an identity conversion.
            // Because C# enum casts do no range checking, an integer value with no named member
            // also reaches the control unchanged.
            AMP3DJLib.enumSpeakers p2 = (AMP3DJLib.enumSpeakers)nSpeaker;
            // The enumErrorCodes result is returned without being inspected. The wrapper throws
            // only when ocx is missing, so callers must check this code themselves to detect a
            // failure reported by the control.
            AMP3DJLib.enumErrorCodes retVal = ocx.SetPlayerSpeaker(p1, p2);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes SwapPlayersSpeakers(short nFirstPlayer, short nSecondPlayer) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("SwapPlayersSpeakers", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nFirstPlayer;
            short p2 = nSecondPlayer;
            // The two player indices keep their order, first then second. The wrapper does not
            // reject the case where both are the same player.
            AMP3DJLib.enumErrorCodes retVal = ocx.SwapPlayersSpeakers(p1, p2);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes LoadSoundInMono(short nPlayer, string strFilename, AMP3DJLib.enumBoolean bFast) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("LoadSoundInMono", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            string p2 = strFilename;
            // bFast is the control's enumBoolean, not a .NET bool, so callers pass an enum member.
            // The cast is again an identity conversion.
            AMP3DJLib.enumBoolean p3 = (AMP3DJLib.enumBoolean)bFast;
            AMP3DJLib.enumErrorCodes retVal = ocx.LoadSoundInMono(p1, p2, p3);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumSpeakersConfig GetOutputSpeakersConfig(short nIndex) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetOutputSpeakersConfig", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nIndex;
            // The speaker configuration for output index nIndex comes back as the control's
            // enumSpeakersConfig, with no mapping in between.
            AMP3DJLib.enumSpeakersConfig retVal = ocx.GetOutputSpeakersConfig(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes SetOutputSpeakersConfig(short nIndex, AMP3DJLib.enumSpeakersConfig nNewConfig) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("SetOutputSpeakersConfig", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nIndex;
            AMP3DJLib.enumSpeakersConfig p2 = (AMP3DJLib.enumSpeakersConfig)nNewConfig;
            // Pairs with GetOutputSpeakersConfig above: both take the same short output index.
            // This setter reports its outcome as an enumErrorCodes value instead of throwing.
            AMP3DJLib.enumErrorCodes retVal = ocx.SetOutputSpeakersConfig(p1, p2);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes ForceSpeakersAssignment(short nIndex) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("ForceSpeakersAssignment", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nIndex;
            // Only the output index is passed. Which assignment is forced depends entirely on the
            // control.
            AMP3DJLib.enumErrorCodes retVal = ocx.ForceSpeakersAssignment(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes SwapSpeakersRearAndCenter(short nPlayer) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("SwapSpeakersRearAndCenter", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            // Takes a player index where the neighbouring speaker-configuration methods take an
            // output index. Both are plain shorts, so passing one in place of the other still
            // compiles.
            AMP3DJLib.enumErrorCodes retVal = ocx.SwapSpeakersRearAndCenter(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes PlayListCreateSpeed(short nPlayer) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("PlayListCreateSpeed", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            // Forwards just the player index and returns the control's status code.
            AMP3DJLib.enumErrorCodes retVal = ocx.PlayListCreateSpeed(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes PlaySoundFromRecorder(short nPlayer, int hWndRecorderCtrl, AMP3DJLib.enumBoolean bMono) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("PlaySoundFromRecorder", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            // The recorder handle is an int passed through unchanged. The same int is the second
            // argument of StopSoundFromRecorder and LoadSoundFromRecordingSession, so callers keep
            // one value per recorder control for all three calls.
            int p2 = hWndRecorderCtrl;
            AMP3DJLib.enumBoolean p3 = (AMP3DJLib.enumBoolean)bMono;
            AMP3DJLib.enumErrorCodes retVal = ocx.PlaySoundFromRecorder(p1, p2, p3);
            return retVal;
        }
    
        public virtual string GetControlVersion() {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetControlVersion", ActiveXInvokeKind.MethodInvoke);
            }
            // Takes no arguments; the version string is whatever the control returns.
            string retVal = ocx.GetControlVersion();
            return retVal;
        }
    
        public virtual string GetEngineVersion() {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetEngineVersion", ActiveXInvokeKind.MethodInvoke);
            }
            // Like GetControlVersion, this forwards with no arguments and returns the control's
            // string unchanged.
            string retVal = ocx.GetEngineVersion();
            return retVal;
        }
    
        public virtual short GetMaxAvailablePlayers() {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetMaxAvailablePlayers", ActiveXInvokeKind.MethodInvoke);
            }
            // Returns the control's player limit. The other methods in this class take player
            // indices but do not check them against this value.
            short retVal = ocx.GetMaxAvailablePlayers();
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes RequestSoundExportToWav(short nPlayer, string strPathname, int nStartPosInMs, int nFinalPosInMs) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("RequestSoundExportToWav", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            string p2 = strPathname;
            int p3 = nStartPosInMs;
            int p4 = nFinalPosInMs;
            // Start and end positions are int milliseconds and are forwarded without any check
            // that the start comes before the end. Any range rule belongs to the control, and its
            // verdict arrives in the returned enumErrorCodes.
            AMP3DJLib.enumErrorCodes retVal = ocx.RequestSoundExportToWav(p1, p2, p3, p4);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes CopyExportedWavToMemory(short nPlayer, object pBuffer, int nBufferLength) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("CopyExportedWavToMemory", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            object p2 = pBuffer;
            int p3 = nBufferLength;
            // pBuffer is typed object and is forwarded as the same reference. The wrapper neither
            // allocates it nor compares it with nBufferLength. Nothing in this class ties the call
            // to RequestSoundExportToWav; both simply forward to the control.
            AMP3DJLib.enumErrorCodes retVal = ocx.CopyExportedWavToMemory(p1, p2, p3);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes StopSoundFromRecorder(short nPlayer, int hWndRecorderCtrl) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("StopSoundFromRecorder", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            int p2 = hWndRecorderCtrl;
            // Takes the same player and recorder-handle pair as PlaySoundFromRecorder, minus the
            // mono flag.
            AMP3DJLib.enumErrorCodes retVal = ocx.StopSoundFromRecorder(p1, p2);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes LoadSoundFromRecordingSession(short nPlayer, int hWndRecorderCtrl) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("LoadSoundFromRecordingSession", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            int p2 = hWndRecorderCtrl;
            // Uses the same short-plus-int argument shape as StopSoundFromRecorder, so argument
            // order matters: drive or player index first, handle second.
            AMP3DJLib.enumErrorCodes retVal = ocx.LoadSoundFromRecordingSession(p1, p2);
            return retVal;
        }
    
        public virtual string GetCdCoverPictureURL(short nCdDriveIndex, AMP3DJLib.enumCdCoverSizes nSize) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetCdCoverPictureURL", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nCdDriveIndex;
            AMP3DJLib.enumCdCoverSizes p2 = (AMP3DJLib.enumCdCoverSizes)nSize;
            // nCdDriveIndex and the enumCdCoverSizes value are forwarded. The returned string is
            // passed back without any parsing or validation.
            string retVal = ocx.GetCdCoverPictureURL(p1, p2);
            return retVal;
        }
    
        public virtual string GetCdCoverPictureFile(short nCdDriveIndex, AMP3DJLib.enumCdCoverSizes nSize) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetCdCoverPictureFile", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nCdDriveIndex;
            AMP3DJLib.enumCdCoverSizes p2 = (AMP3DJLib.enumCdCoverSizes)nSize;
            // Differs from GetCdCoverPictureURL only in the ocx member called; the arguments and
            // the string return are handled identically.
            string retVal = ocx.GetCdCoverPictureFile(p1, p2);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes CddbRequestServersList() {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("CddbRequestServersList", ActiveXInvokeKind.MethodInvoke);
            }
            // Takes no arguments and returns only a status code. The server names are read
            // afterwards through CddbGetServerName by index.
            AMP3DJLib.enumErrorCodes retVal = ocx.CddbRequestServersList();
            return retVal;
        }
    
        public virtual string CddbGetServerName(short nServerIndex) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("CddbGetServerName", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nServerIndex;
            // nServerIndex is forwarded without a bounds check. This class has no server-count
            // method, so the control's answer for an index out of range is whatever it returns.
            string retVal = ocx.CddbGetServerName(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes CddbRequestAlbumInfo(short nCdDriveIndex, short nServerIndex) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("CddbRequestAlbumInfo", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nCdDriveIndex;
            short p2 = nServerIndex;
            // Takes a CD drive index and a server index together, the same short types used by
            // CddbGetServerName and the GetCd methods.
            AMP3DJLib.enumErrorCodes retVal = ocx.CddbRequestAlbumInfo(p1, p2);
            return retVal;
        }
    
        public virtual string CddbGetAlbumInfo(short nCdDriveIndex, AMP3DJLib.enumCddbAlbumInfo nInfo) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("CddbGetAlbumInfo", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nCdDriveIndex;
            AMP3DJLib.enumCddbAlbumInfo p2 = (AMP3DJLib.enumCddbAlbumInfo)nInfo;
            // The enumCddbAlbumInfo value picks which field is returned. Every field comes back as
            // a string.
            string retVal = ocx.CddbGetAlbumInfo(p1, p2);
            return retVal;
        }
    
        public virtual string CddbGetTrackTitle(short nCdDriveIndex, short nTrack) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("CddbGetTrackTitle", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nCdDriveIndex;
            short p2 = nTrack;
            // nTrack is a short passed straight through, together with the drive index.
            // GetCdTrackDurationMs takes the same pair.
            string retVal = ocx.CddbGetTrackTitle(p1, p2);
            return retVal;
        }
    
        public virtual void CddbSetProxyDetails(string strHost, int nPort, string strUsername, string strPassword) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("CddbSetProxyDetails", ActiveXInvokeKind.MethodInvoke);
            }
            string p1 = strHost;
            int p2 = nPort;
            string p3 = strUsername;
            string p4 = strPassword;
            // All four values are forwarded in order and none is kept in this class. The method is
            // void, so a rejected setting produces no status code here.
            ocx.CddbSetProxyDetails(p1, p2, p3, p4);
        }
    
        public virtual float GetTempoPerc(short nPlayer) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetTempoPerc", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            // The control's result is cast to float before it is returned. The same pattern
            // appears in GetRatePerc and GetCurrentPercentageFloat.
            float retVal = (float)(ocx.GetTempoPerc(p1));
            return retVal;
        }
    
        public virtual float GetRatePerc(short nPlayer) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetRatePerc", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            // Same shape as GetTempoPerc: the player index goes in and a float percentage comes
            // back.
            float retVal = (float)(ocx.GetRatePerc(p1));
            return retVal;
        }
    
        public virtual short GetPitch(short nPlayer) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetPitch", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            // Unlike the tempo and rate getters, the pitch comes back as a short with no cast.
            short retVal = ocx.GetPitch(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes MPXEnable(short nPlayer, AMP3DJLib.enumBoolean bEnable) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("MPXEnable", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            AMP3DJLib.enumBoolean p2 = (AMP3DJLib.enumBoolean)bEnable;
            // Enabling or disabling uses enumBoolean, and the outcome comes back as an
            // enumErrorCodes value.
            AMP3DJLib.enumErrorCodes retVal = ocx.MPXEnable(p1, p2);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes MPXSetVocalAttenuation(short nPlayer, short nAttenuation) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("MPXSetVocalAttenuation", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            short p2 = nAttenuation;
            // The attenuation is a short forwarded as-is. This wrapper applies no range rule.
            AMP3DJLib.enumErrorCodes retVal = ocx.MPXSetVocalAttenuation(p1, p2);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes GetSpectrumTable(short nPlayer, ref short tableValues, short nTableLength) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetSpectrumTable", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            // The ref argument is copied into a local and passed by reference. The control's value
            // is written back only after the call returns.
            short p2 = (short)tableValues;
            short p3 = nTableLength;
            AMP3DJLib.enumErrorCodes retVal = ocx.GetSpectrumTable(p1, ref p2, p3);
            // The write-back comes after the call, so if the call throws, tableValues keeps the
            // caller's original value. nTableLength is forwarded separately and is not checked
            // here.
            tableValues = (short)p2;
            return retVal;
        }
    
        public virtual int GetCdTrackDurationMs(short nCdDriveIndex, short nTrack) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetCdTrackDurationMs", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nCdDriveIndex;
            short p2 = nTrack;
            // Returns an int millisecond duration for a drive and track. This is the same unit
            // that RequestSoundExportToWav takes for its positions.
            int retVal = ocx.GetCdTrackDurationMs(p1, p2);
            return retVal;
        }
    
        public virtual void CdRequestAlbumInfo(string strArtist, string strAlbum, string strAmazonDeveloperCode) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("CdRequestAlbumInfo", ActiveXInvokeKind.MethodInvoke);
            }
            string p1 = strArtist;
            string p2 = strAlbum;
            string p3 = strAmazonDeveloperCode;
            // The three strings are passed in order with no checks. The method is void, so the
            // request's outcome is not returned here.
            ocx.CdRequestAlbumInfo(p1, p2, p3);
        }
    
        public virtual void EnableCdTracksPrebuff(AMP3DJLib.enumBoolean bEnable) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("EnableCdTracksPrebuff", ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumBoolean p1 = (AMP3DJLib.enumBoolean)bEnable;
            // Takes only the enumBoolean switch and applies no player or drive index.
            ocx.EnableCdTracksPrebuff(p1);
        }
    
        public virtual string GetOutputDeviceUniqueID(short nIndex) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetOutputDeviceUniqueID", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nIndex;
            // The index is an output-device index. The returned identifier string is passed back
            // unchanged.
            string retVal = ocx.GetOutputDeviceUniqueID(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes SoundDirectionEnable(short nPlayer, AMP3DJLib.enumBoolean bEnable) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("SoundDirectionEnable", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            AMP3DJLib.enumBoolean p2 = (AMP3DJLib.enumBoolean)bEnable;
            // Follows the same enable pattern as MPXEnable and PreAmplifierEnable: player index,
            // enumBoolean, status code.
            AMP3DJLib.enumErrorCodes retVal = ocx.SoundDirectionEnable(p1, p2);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumSoundDirections SoundDirectionGet(short nPlayer) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("SoundDirectionGet", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            // Returns the control's enumSoundDirections value directly. Unlike the ref-based
            // getters, it reports no separate status code.
            AMP3DJLib.enumSoundDirections retVal = ocx.SoundDirectionGet(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes SoundDirectionSet(short nPlayer, AMP3DJLib.enumSoundDirections nDirection) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("SoundDirectionSet", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            AMP3DJLib.enumSoundDirections p2 = (AMP3DJLib.enumSoundDirections)nDirection;
            // Pairs with SoundDirectionGet. The cast is an identity conversion, so any integer in
            // the enum's type is forwarded.
            AMP3DJLib.enumErrorCodes retVal = ocx.SoundDirectionSet(p1, p2);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes PreAmplifierEnable(short nPlayer, AMP3DJLib.enumBoolean bEnable) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("PreAmplifierEnable", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            AMP3DJLib.enumBoolean p2 = (AMP3DJLib.enumBoolean)bEnable;
            // Forwards the enable switch; whether the pre-amplifier values below take effect
            // without it is up to the control.
            AMP3DJLib.enumErrorCodes retVal = ocx.PreAmplifierEnable(p1, p2);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes PreAmplifierGetValue(short nPlayer, ref float fValue, AMP3DJLib.enumVolumeScales nScaleType) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("PreAmplifierGetValue", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            // fValue is copied in before the call and written back after it, like the other ref
            // getters. If the call throws, the caller's variable is left unchanged.
            float p2 = (float)fValue;
            // nScaleType is the same enumVolumeScales used by PreAmplifierSetValue and
            // SetPlayerVolumeEx. A value read with one scale can be written back by passing that
            // same scale.
            AMP3DJLib.enumVolumeScales p3 = (AMP3DJLib.enumVolumeScales)nScaleType;
            AMP3DJLib.enumErrorCodes retVal = ocx.PreAmplifierGetValue(p1, ref p2, p3);
            fValue = (float)p2;
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes PreAmplifierSetValue(short nPlayer, float fValue, AMP3DJLib.enumVolumeScales nScaleType) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("PreAmplifierSetValue", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            float p2 = fValue;
            AMP3DJLib.enumVolumeScales p3 = (AMP3DJLib.enumVolumeScales)nScaleType;
            // The float is forwarded without clamping, and any range rule for the chosen scale is
            // the control's.
            AMP3DJLib.enumErrorCodes retVal = ocx.PreAmplifierSetValue(p1, p2, p3);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes EqualizerBandAdd(short nPlayer, float fFrequency, float fBandwidthHz, float fGain) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("EqualizerBandAdd", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            float p2 = fFrequency;
            float p3 = fBandwidthHz;
            float p4 = fGain;
            // Frequency, bandwidth and gain are forwarded in this order. The float frequency is
            // also the only band selector that EqualizerBandSetGain and EqualizerBandGetParams
            // accept.
            AMP3DJLib.enumErrorCodes retVal = ocx.EqualizerBandAdd(p1, p2, p3, p4);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes EqualizerBandSetGain(short nPlayer, float fFrequency, float fGain) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("EqualizerBandSetGain", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            float p2 = fFrequency;
            float p3 = fGain;
            // The band is named by its float frequency, not by an index. The value passed must
            // therefore match the one used when the band was added, as far as the control compares
            // them.
            AMP3DJLib.enumErrorCodes retVal = ocx.EqualizerBandSetGain(p1, p2, p3);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes EqualizerLoadPresets(short nPlayer, AMP3DJLib.enumEqualizerPresets nPreset) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("EqualizerLoadPresets", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            AMP3DJLib.enumEqualizerPresets p2 = (AMP3DJLib.enumEqualizerPresets)nPreset;
            // Forwards the enumEqualizerPresets value for the player and returns the control's
            // status.
            AMP3DJLib.enumErrorCodes retVal = ocx.EqualizerLoadPresets(p1, p2);
            return retVal;
        }
    
        public virtual short EqualizerBandGetCount(short nPlayer) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("EqualizerBandGetCount", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            // Returns a count of bands, but band access here goes by frequency, so this count
            // cannot be used as an index into the methods of this class.
            short retVal = ocx.EqualizerBandGetCount(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes EqualizerBandGetParams(short nPlayer, float fFrequency, ref float fBandWidth, ref float fGain) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("EqualizerBandGetParams", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            float p2 = fFrequency;
            float p3 = (float)fBandWidth;
            float p4 = (float)fGain;
            // fFrequency goes in by value, while fBandWidth and fGain travel by ref through p3 and
            // p4. Both are assigned back to the caller only after the call completes.
            AMP3DJLib.enumErrorCodes retVal = ocx.EqualizerBandGetParams(p1, p2, ref p3, ref p4);
            fBandWidth = (float)p3;
            fGain = (float)p4;
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes EqualizerReset(short nPlayer) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("EqualizerReset", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            // Takes only the player index and returns the status code.
            AMP3DJLib.enumErrorCodes retVal = ocx.EqualizerReset(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes EqualizerLoadFromFile(short nPlayer, string strPathname) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("EqualizerLoadFromFile", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            string p2 = strPathname;
            // The path string is forwarded unchanged, and any file-access failure is reported by
            // the control.
            AMP3DJLib.enumErrorCodes retVal = ocx.EqualizerLoadFromFile(p1, p2);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes EqualizerSaveToFile(short nPlayer, string strPathname) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("EqualizerSaveToFile", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            string p2 = strPathname;
            // Mirrors EqualizerLoadFromFile: same player and path arguments, same status return.
            AMP3DJLib.enumErrorCodes retVal = ocx.EqualizerSaveToFile(p1, p2);
            return retVal;
        }
    
        public virtual string GetWavTagFormatString(short nPlayer) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetWavTagFormatString", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            // Returns the control's string for the player without parsing it.
            string retVal = ocx.GetWavTagFormatString(p1);
            return retVal;
        }
    
        public virtual float GetCurrentPercentageFloat(short nPlayer) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetCurrentPercentageFloat", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            // The result is cast to float before it is returned, as in GetTempoPerc.
            float retVal = (float)(ocx.GetCurrentPercentageFloat(p1));
            return retVal;
        }
    
        public virtual int GetSoundFileDuration(string strPathname) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetSoundFileDuration", ActiveXInvokeKind.MethodInvoke);
            }
            string p1 = strPathname;
            // Works from a path alone, with no player index.
            int retVal = ocx.GetSoundFileDuration(p1);
            return retVal;
        }
    
        public virtual string GetFormattedSoundFileDuration(string strPathname) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetFormattedSoundFileDuration", ActiveXInvokeKind.MethodInvoke);
            }
            string p1 = strPathname;
            // Same input as GetSoundFileDuration, but the result stays a string produced by the
            // control.
            string retVal = ocx.GetFormattedSoundFileDuration(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes MixerSetMasterVolume(short nIndex, short nValue) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("MixerSetMasterVolume", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nIndex;
            short p2 = nValue;
            // nIndex selects a mixer. Valid indices are bounded by MixerGetCount, but the wrapper
            // does not enforce that bound.
            AMP3DJLib.enumErrorCodes retVal = ocx.MixerSetMasterVolume(p1, p2);
            return retVal;
        }
    
        public virtual short MixerGetMasterVolume(short nIndex) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("MixerGetMasterVolume", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nIndex;
            // Returns the level as a short, the same type MixerSetMasterVolume accepts.
            short retVal = ocx.MixerGetMasterVolume(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes MixerSetWaveVolume(short nIndex, short nValue) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("MixerSetWaveVolume", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nIndex;
            short p2 = nValue;
            // Same argument pair as MixerSetMasterVolume, routed to the wave control instead.
            AMP3DJLib.enumErrorCodes retVal = ocx.MixerSetWaveVolume(p1, p2);
            return retVal;
        }
    
        public virtual short MixerGetWaveVolume(short nIndex) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("MixerGetWaveVolume", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nIndex;
            // Getter counterpart of MixerSetWaveVolume, returning a short.
            short retVal = ocx.MixerGetWaveVolume(p1);
            return retVal;
        }
    
        public virtual short MixerGetCount() {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("MixerGetCount", ActiveXInvokeKind.MethodInvoke);
            }
            // Gives the upper bound for the nIndex used by the Mixer methods; valid indices run
            // from 0 to this count minus one only if the control numbers from zero.
            short retVal = ocx.MixerGetCount();
            return retVal;
        }
    
        public virtual string MixerGetDesc(short nIndex) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("MixerGetDesc", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nIndex;
            // Returns the description string for mixer nIndex unchanged.
            string retVal = ocx.MixerGetDesc(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes MixerSetMasterMute(short nIndex, AMP3DJLib.enumBoolean bMute) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("MixerSetMasterMute", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nIndex;
            AMP3DJLib.enumBoolean p2 = (AMP3DJLib.enumBoolean)bMute;
            // Takes mute as enumBoolean, while MixerGetMasterMute returns a .NET bool. Code that
            // reads and then writes the state must convert between the two types.
            AMP3DJLib.enumErrorCodes retVal = ocx.MixerSetMasterMute(p1, p2);
            return retVal;
        }
    
        public virtual bool MixerGetMasterMute(short nIndex) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("MixerGetMasterMute", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nIndex;
            // Returns bool directly; with no enumErrorCodes result, a failure cannot be reported
            // here through a status code.
            bool retVal = ocx.MixerGetMasterMute(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes MixerSetWaveMute(short nIndex, AMP3DJLib.enumBoolean bMute) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("MixerSetWaveMute", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nIndex;
            AMP3DJLib.enumBoolean p2 = (AMP3DJLib.enumBoolean)bMute;
            // Same enumBoolean-in, status-out pattern as MixerSetMasterMute.
            AMP3DJLib.enumErrorCodes retVal = ocx.MixerSetWaveMute(p1, p2);
            return retVal;
        }
    
        public virtual bool MixerGetWaveMute(short nIndex) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("MixerGetWaveMute", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nIndex;
            // Returns a bool, like MixerGetMasterMute.
            bool retVal = ocx.MixerGetWaveMute(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes RequestSoundBPM(short nPlayer) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("RequestSoundBPM", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            // Returns only a status code. This class has no method that reads a BPM value back.
            AMP3DJLib.enumErrorCodes retVal = ocx.RequestSoundBPM(p1);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes SetPlayerVolumeEx(short nPlayer, float fValue, AMP3DJLib.enumVolumeScales nScaleType) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("SetPlayerVolumeEx", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            float p2 = fValue;
            AMP3DJLib.enumVolumeScales p3 = (AMP3DJLib.enumVolumeScales)nScaleType;
            // Uses the same float-plus-scale pair as PreAmplifierSetValue, but targets the player
            // volume.
            AMP3DJLib.enumErrorCodes retVal = ocx.SetPlayerVolumeEx(p1, p2, p3);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes AddTrigger(short nPlayer, short nTriggerID, int nTriggerPos) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("AddTrigger", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            short p2 = nTriggerID;
            int p3 = nTriggerPos;
            // The trigger ID is a short and the position an int. RemoveTrigger identifies a
            // trigger by the same player and ID pair.
            AMP3DJLib.enumErrorCodes retVal = ocx.AddTrigger(p1, p2, p3);
            return retVal;
        }
    
        public virtual AMP3DJLib.enumErrorCodes RemoveTrigger(short nPlayer, short nTriggerID) {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("RemoveTrigger", ActiveXInvokeKind.MethodInvoke);
            }
            short p1 = nPlayer;
            short p2 = nTriggerID;
            // Removes by player and trigger ID only. The position given to AddTrigger is not
            // needed here.
            AMP3DJLib.enumErrorCodes retVal = ocx.RemoveTrigger(p1, p2);
            return retVal;
        }
    
        public virtual short GetCdDrivesCount() {
            if (ocx == null) {
                throw new AxHost.InvalidActiveXStateException("GetCdDrivesCount", ActiveXInvokeKind.MethodInvoke);
            }
            // Returns the drive count. The nCdDriveIndex arguments taken by the CD and Cddb
            // methods above are not checked against it.
            short retVal = ocx.GetCdDrivesCount();
            return retVal;
        }
    }
}
