/*
 * Exposes the AMP3DJ ActiveX control to Windows Forms code by forwarding each call to the COM
 * interface held in ocx and returning its result unchanged. Each forwarding method first checks
 * ocx and throws AxHost.InvalidActiveXStateException naming itself when no interface is attached,
 * so no call reaches COM before AttachInterfaces has cast GetOcx() to _DAmp3dj. CreateSink
 * connects an AxAmp3djEventMulticaster to the control's _DAmp3djEvents connection point and keeps
 * the cookie that DetachSink later uses to disconnect it. Events from the control come back
 * through the internal RaiseOn methods, which invoke the matching handler field only when
 * something has subscribed. No wrapper validates or converts its arguments: player numbers,
 * indexes, colours and window handles pass through exactly as given.
 */
namespace AxAMP3DJLib {
    
    
    public partial class AxAmp3dj : System.Windows.Forms.AxHost {

        /// <summary>
        /// Reads the player's state as an enumStates value straight from the control; nPlayer is
        /// not range-checked here, so any short is passed on.
        /// </summary>
        public virtual AMP3DJLib.enumStates GetPlayerStatus(short nPlayer) {
            // A null ocx means AttachInterfaces has not run or its cast failed; the exception
            // carries the method name and MethodInvoke so the message identifies which wrapper was
            // called too early.
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPlayerStatus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumStates retVal = this.ocx.GetPlayerStatus(nPlayer);
            return retVal;
        }

        /// <summary>
        /// The loop switch is an enumBoolean, not a .NET bool, so callers must pass the library's
        /// enum value; the wrapper does no mapping between the two.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListSetLoop(short nPlayer, AMP3DJLib.enumBoolean bLoop) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListSetLoop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListSetLoop(nPlayer, bLoop);
            return retVal;
        }

        /// <summary>
        /// Same shape as PlayListSetLoop: the enumBoolean goes through untouched and the control's
        /// enumErrorCodes result is returned as is.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListSetShuffle(short nPlayer, AMP3DJLib.enumBoolean bShuffle) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListSetShuffle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListSetShuffle(nPlayer, bShuffle);
            return retVal;
        }

        /// <summary>
        /// Takes no index, so the wrapper keeps no playlist position of its own; whatever position
        /// the control holds for nPlayer decides which item is next.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListExecNext(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListExecNext", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListExecNext(nPlayer);
            return retVal;
        }

        /// <summary>
        /// Mirror of PlayListExecNext; moving before the first item is left entirely to the
        /// control, since nothing here checks the position.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListExecPrev(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListExecPrev", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListExecPrev(nPlayer);
            return retVal;
        }

        /// <summary>
        /// nIndex is a short with no bounds check against PlayListGetCount, so an out-of-range
        /// value reaches the control and its enumErrorCodes result is what the caller sees.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListExecAt(short nPlayer, short nIndex) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListExecAt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListExecAt(nPlayer, nIndex);
            return retVal;
        }

        /// <summary>
        /// Forwards with only the player number; there is no step-size argument, so how far it
        /// moves is set inside the control.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes ForwardSound(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ForwardSound", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.ForwardSound(nPlayer);
            return retVal;
        }

        /// <summary>
        /// Counterpart of ForwardSound with the same single argument and pass-through result.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes RewindSound(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RewindSound", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.RewindSound(nPlayer);
            return retVal;
        }
        
        /// <summary>
        /// nValue is forwarded as a raw short; this method and SetPitch both take a short for the
        /// player and return enumErrorCodes, and the wrapper does not relate one to the other.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes SetSoundPitch(short nPlayer, short nValue) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetSoundPitch", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.SetSoundPitch(nPlayer, nValue);
            return retVal;
        }

        /// <summary>
        /// Twelve short arguments in a fixed order: player, enable flag, then bands one to ten.
        /// Because they share one type, swapped arguments compile without complaint, so the order
        /// at call sites has to be checked by eye. The result is a short, not enumErrorCodes.
        /// </summary>
        public virtual short SetEqualizerValues(short nPlayer, short bEnable, short nValueBand1, short nValueBand2, short nValueBand3, short nValueBand4, short nValueBand5, 
                short nValueBand6, short nValueBand7, short nValueBand8, short nValueBand9, short nValueBand10) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetEqualizerValues", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.SetEqualizerValues(nPlayer, bEnable, nValueBand1, nValueBand2, nValueBand3, nValueBand4, nValueBand5, nValueBand6, nValueBand7, nValueBand8, 
                nValueBand9, nValueBand10);
            return retVal;
        }

        /// <summary>
        /// The count is returned as a short; it bounds the indexes a caller would pass to
        /// GetOutputDeviceDesc, though that method does not check against it.
        /// </summary>
        public virtual short GetOutputDevicesCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetOutputDevicesCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.GetOutputDevicesCount();
            return retVal;
        }

        /// <summary>
        /// Returns the control's string for nIndex without trimming or null substitution, so
        /// callers should be ready for whatever the control gives back.
        /// </summary>
        public virtual string GetOutputDeviceDesc(short nIndex) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetOutputDeviceDesc", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.GetOutputDeviceDesc(nIndex);
            return retVal;
        }

        /// <summary>
        /// Both arguments go through unchanged; nIndex is not checked against GetOutputDevicesCount
        /// here.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes SetPlayerOutputDevice(short nPlayer, short nIndex) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPlayerOutputDevice", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.SetPlayerOutputDevice(nPlayer, nIndex);
            return retVal;
        }

        /// <summary>
        /// The GetMp3StreamType* methods share one pattern: one COM call per field, each returning
        /// an int for the player's current stream, with no caching between calls.
        /// </summary>
        public virtual int GetMp3StreamTypeLevel(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMp3StreamTypeLevel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetMp3StreamTypeLevel(nPlayer);
            return retVal;
        }

        /// <summary>
        /// Separate round trip from GetMp3StreamTypeLevel, so reading several fields means several
        /// COM calls.
        /// </summary>
        public virtual int GetMp3StreamTypeLayer(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMp3StreamTypeLayer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetMp3StreamTypeLayer(nPlayer);
            return retVal;
        }

        /// <summary>
        /// Returned as a plain int; no unit conversion happens in the wrapper.
        /// </summary>
        public virtual int GetMp3StreamTypeBitRate(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMp3StreamTypeBitRate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetMp3StreamTypeBitRate(nPlayer);
            return retVal;
        }

        /// <summary>
        /// Passed back as the raw int the control reports.
        /// </summary>
        public virtual int GetMp3StreamTypeFrequency(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMp3StreamTypeFrequency", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetMp3StreamTypeFrequency(nPlayer);
            return retVal;
        }

        /// <summary>
        /// The mode comes back as an int, not an enum, so the wrapper gives it no named values.
        /// </summary>
        public virtual int GetMp3StreamTypeMode(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMp3StreamTypeMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetMp3StreamTypeMode(nPlayer);
            return retVal;
        }

        /// <summary>
        /// Another single-field read in the same per-call pattern as the other stream-type getters.
        /// </summary>
        public virtual int GetMp3StreamTypeChannels(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMp3StreamTypeChannels", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetMp3StreamTypeChannels(nPlayer);
            return retVal;
        }

        /// <summary>
        /// Frame total as an int; paired with GetMp3CurrentFrame a caller can compare position to
        /// length, but no such computation is done here.
        /// </summary>
        public virtual int GetMp3Frames(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMp3Frames", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetMp3Frames(nPlayer);
            return retVal;
        }

        /// <summary>
        /// Returned as the library's enumTagVersions, which tells the caller which tag reader
        /// applies before calling GetMp3Tag1Field.
        /// </summary>
        public virtual AMP3DJLib.enumTagVersions GetMp3TagVersion(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMp3TagVersion", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumTagVersions retVal = this.ocx.GetMp3TagVersion(nPlayer);
            return retVal;
        }

        /// <summary>
        /// iField selects one field through enumTag1Fields; one COM call is made per field read.
        /// </summary>
        public virtual string GetMp3Tag1Field(short nPlayer, AMP3DJLib.enumTag1Fields iField) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMp3Tag1Field", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.GetMp3Tag1Field(nPlayer, iField);
            return retVal;
        }

        /// <summary>
        /// Current frame as an int from the control, read fresh on each call.
        /// </summary>
        public virtual int GetMp3CurrentFrame(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMp3CurrentFrame", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetMp3CurrentFrame(nPlayer);
            return retVal;
        }

        /// <summary>
        /// Duration is an int while GetCurrentMs and the other position parts are shorts, so the
        /// two kinds of value are not directly comparable without conversion by the caller.
        /// </summary>
        public virtual int GetSoundDuration(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetSoundDuration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetSoundDuration(nPlayer);
            return retVal;
        }

        /// <summary>
        /// The string form of the duration is built by the control, not by this wrapper.
        /// </summary>
        public virtual string GetFormattedSoundDuration(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetFormattedSoundDuration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.GetFormattedSoundDuration(nPlayer);
            return retVal;
        }

        /// <summary>
        /// The position is split over GetCurrentMs, GetCurrentSecond, GetCurrentMinute and
        /// GetCurrentHour; each is its own COM call, so reading all four is not one atomic snapshot
        /// while the sound is playing.
        /// </summary>
        public virtual short GetCurrentMs(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCurrentMs", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.GetCurrentMs(nPlayer);
            return retVal;
        }
        
        /// <summary>
        /// Seconds part of the position, read in its own call separate from the other parts.
        /// </summary>
        public virtual short GetCurrentSecond(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCurrentSecond", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.GetCurrentSecond(nPlayer);
            return retVal;
        }

        /// <summary>
        /// Minutes part, again a separate call from the other time parts.
        /// </summary>
        public virtual short GetCurrentMinute(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCurrentMinute", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.GetCurrentMinute(nPlayer);
            return retVal;
        }

        /// <summary>
        /// Hours part, completing the four-part position read.
        /// </summary>
        public virtual short GetCurrentHour(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCurrentHour", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.GetCurrentHour(nPlayer);
            return retVal;
        }
        
        /// <summary>
        /// Percentage comes back as a short from the control; nothing here derives it from duration
        /// or frames.
        /// </summary>
        public virtual short GetCurrentPercentage(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCurrentPercentage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.GetCurrentPercentage(nPlayer);
            return retVal;
        }

        /// <summary>
        /// from and to are ints passed on unchanged; the wrapper does not check that from is below
        /// to, and the result is a short rather than enumErrorCodes.
        /// </summary>
        public virtual short PlaySoundFromTo(short nPlayer, int from, int to) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlaySoundFromTo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.PlaySoundFromTo(nPlayer, from, to);
            return retVal;
        }

        /// <summary>
        /// Mixer count as a short; nIndex values given to GetMixerDesc and SetMixerMasterVolume are
        /// not checked against it.
        /// </summary>
        public virtual short GetMixersCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMixersCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.GetMixersCount();
            return retVal;
        }

        /// <summary>
        /// Returns the control's description string for the mixer index as is.
        /// </summary>
        public virtual string GetMixerDesc(short nIndex) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMixerDesc", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.GetMixerDesc(nIndex);
            return retVal;
        }

        /// <summary>
        /// Colours are packed uint values, not System.Drawing.Color, so any conversion to a packed
        /// colour is the caller's job; bHasPeak is a short flag rather than a bool or enumBoolean.
        /// </summary>
        public virtual short SetVUMeter(short nPlayer, short nBandType, short bHasPeak, uint colorBands, 
                uint colorPeak, uint colorBackground) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetVUMeter", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.SetVUMeter(nPlayer, nBandType, bHasPeak, colorBands, colorPeak, colorBackground);
            return retVal;
        }

        /// <summary>
        /// Same colour convention as SetVUMeter but without a band-type argument.
        /// </summary>
        public virtual short SetSpectrum(short nPlayer, short bHasPeak, uint colorBands, uint colorPeak, 
                uint colorBackground) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetSpectrum", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.SetSpectrum(nPlayer, bHasPeak, colorBands, colorPeak, colorBackground);
            return retVal;
        }

        /// <summary>
        /// Only a line colour and background colour, both uint, are passed with the player number.
        /// </summary>
        public virtual short SetOscilloscope(short nPlayer, uint colorLine, uint colorBackground) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetOscilloscope", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.SetOscilloscope(nPlayer, colorLine, colorBackground);
            return retVal;
        }

        /// <summary>
        /// bShow is a short flag; the three Show methods differ only in which COM method they call.
        /// </summary>
        public virtual short ShowVUMeter(short nPlayer, short bShow) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowVUMeter", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.ShowVUMeter(nPlayer, bShow);
            return retVal;
        }

        /// <summary>
        /// Same short-flag convention as ShowVUMeter.
        /// </summary>
        public virtual short ShowSpectrum(short nPlayer, short bShow) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowSpectrum", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.ShowSpectrum(nPlayer, bShow);
            return retVal;
        }

        /// <summary>
        /// Same short-flag convention as ShowVUMeter and ShowSpectrum.
        /// </summary>
        public virtual short ShowOscilloscope(short nPlayer, short bShow) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowOscilloscope", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.ShowOscilloscope(nPlayer, bShow);
            return retVal;
        }

        /// <summary>
        /// Window handles are typed int, so a caller holding a Control.Handle (an IntPtr) must
        /// convert it before the call; the three handles are passed in VU meter, spectrum,
        /// oscilloscope order.
        /// </summary>
        public virtual short CreateFeedbacks(short nPlayer, int hWndVUMeter, int hWndSpectrum, int hWndOscilloscope) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreateFeedbacks", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.CreateFeedbacks(nPlayer, hWndVUMeter, hWndSpectrum, hWndOscilloscope);
            return retVal;
        }

        /// <summary>
        /// Same signature and result type as LoadSound; the string path is handed to the control
        /// without any file-existence check in the wrapper.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes LoadSoundFast(short nPlayer, string strFilename) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LoadSoundFast", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.LoadSoundFast(nPlayer, strFilename);
            return retVal;
        }

        /// <summary>
        /// The flag is a short, as are most switches in this wrapper, rather than the enumBoolean
        /// used by the playlist and equalizer methods.
        /// </summary>
        public virtual short PlayerUseDirectSound(short nPlayer, short bUseDirectSound) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayerUseDirectSound", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.PlayerUseDirectSound(nPlayer, bUseDirectSound);
            return retVal;
        }

        /// <summary>
        /// nPriority goes through as a raw short with no range check.
        /// </summary>
        public virtual short SetPriority(short nPlayer, short nPriority) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPriority", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.SetPriority(nPlayer, nPriority);
            return retVal;
        }

        /// <summary>
        /// fTempoPerc is a float passed as is; this method and SetRatePerc have identical shape and
        /// differ only in the COM method they call.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes SetTempoPerc(short nPlayer, float fTempoPerc) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetTempoPerc", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.SetTempoPerc(nPlayer, fTempoPerc);
            return retVal;
        }

        /// <summary>
        /// Same pattern as SetTempoPerc with a float percentage and an enumErrorCodes result.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes SetRatePerc(short nPlayer, float fRatePerc) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetRatePerc", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.SetRatePerc(nPlayer, fRatePerc);
            return retVal;
        }

        /// <summary>
        /// Unlike SetSoundPitch this one names its value nPitch, but both forward a short and
        /// return enumErrorCodes.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes SetPitch(short nPlayer, short nPitch) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPitch", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.SetPitch(nPlayer, nPitch);
            return retVal;
        }

        /// <summary>
        /// Formatting of nTimeInMs is done by the control; bShowHour and bShowMs are enumBoolean
        /// switches, and the string is returned untouched.
        /// </summary>
        public virtual string GetFormattedTime(short nPlayer, int nTimeInMs, AMP3DJLib.enumBoolean bShowHour, AMP3DJLib.enumBoolean bShowMs) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetFormattedTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.GetFormattedTime(nPlayer, nTimeInMs, bShowHour, bShowMs);
            return retVal;
        }

        /// <summary>
        /// Int duration fetched again from the control on every call; the wrapper stores no earlier
        /// duration to compare against.
        /// </summary>
        public virtual int GetUpdatedSoundDuration(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetUpdatedSoundDuration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetUpdatedSoundDuration(nPlayer);
            return retVal;
        }

        /// <summary>
        /// String form of GetUpdatedSoundDuration, also produced by the control.
        /// </summary>
        public virtual string GetUpdatedFormattedSoundDuration(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetUpdatedFormattedSoundDuration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.GetUpdatedFormattedSoundDuration(nPlayer);
            return retVal;
        }

        /// <summary>
        /// Returns a .NET bool marshalled from the COM call; it still needs an attached control, so
        /// it cannot be called before AttachInterfaces has run.
        /// </summary>
        public virtual bool IsDirectX8Avail() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsDirectX8Avail", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.IsDirectX8Avail();
            return retVal;
        }

        /// <summary>
        /// Configures one band by index with an int frequency and short bandwidth; bSet is an
        /// enumBoolean, and nBandIndex is not range-checked here.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes SetEqualizerBand(short nPlayer, short nBandIndex, int dwFrequency, short nBandwidthHz, AMP3DJLib.enumBoolean bSet) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetEqualizerBand", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.SetEqualizerBand(nPlayer, nBandIndex, dwFrequency, nBandwidthHz, bSet);
            return retVal;
        }

        /// <summary>
        /// The gain is a short in the same band-index space as SetEqualizerBand; the wrapper does
        /// not require that band to have been set first.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes SetEqualizerBandGain(short nPlayer, short nBandIndex, short nGainDecibel) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetEqualizerBandGain", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.SetEqualizerBandGain(nPlayer, nBandIndex, nGainDecibel);
            return retVal;
        }

        /// <summary>
        /// The only void method here: after the null check it returns nothing, so a failure can
        /// only surface as an exception from the COM call itself.
        /// </summary>
        public virtual void SetAutomaticBPM(AMP3DJLib.enumBoolean bAutomatic) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetAutomaticBPM", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetAutomaticBPM(bAutomatic);
        }

        /// <summary>
        /// Always passes four output arguments whatever nTotalPlayers is; hWndParent is an int
        /// handle, so the IntPtr conversion is again the caller's job.
        /// </summary>
        public virtual short InitDJSystem(short nTotalPlayers, int hWndParent, short nOutput0, short nOutput1, short nOutput2, short nOutput3) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("InitDJSystem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.InitDJSystem(nTotalPlayers, hWndParent, nOutput0, nOutput1, nOutput2, nOutput3);
            return retVal;
        }

        /// <summary>
        /// Returns the object from the COM call with no cast, leaving interpretation to the caller.
        /// </summary>
        public virtual object GetControlPtr() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetControlPtr", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object retVal = this.ocx.GetControlPtr();
            return retVal;
        }

        /// <summary>
        /// The filename goes to the control unchanged; the result is the control's enumErrorCodes
        /// for the load.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes LoadSound(short nPlayer, string strFilename) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LoadSound", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.LoadSound(nPlayer, strFilename);
            return retVal;
        }

        /// <summary>
        /// Only the player number is passed; whatever sound the control holds for that player is
        /// what plays.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlaySound(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlaySound", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlaySound(nPlayer);
            return retVal;
        }

        /// <summary>
        /// nValue is a raw short with no clamping in the wrapper.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes SetPlayerVolume(short nPlayer, short nValue) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPlayerVolume", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.SetPlayerVolume(nPlayer, nValue);
            return retVal;
        }

        /// <summary>
        /// Same shape as SetPlayerVolume, forwarding a short balance value unchanged.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes SetPlayerBalance(short nPlayer, short nValue) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPlayerBalance", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.SetPlayerBalance(nPlayer, nValue);
            return retVal;
        }

        /// <summary>
        /// Takes a mixer index, not a player number; it is not checked against GetMixersCount.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes SetMixerMasterVolume(short nIndex, short nValue) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetMixerMasterVolume", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.SetMixerMasterVolume(nIndex, nValue);
            return retVal;
        }

        /// <summary>
        /// Playlist calls are keyed by player number; this wrapper keeps no playlist objects of its
        /// own.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListCreate(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListCreate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListCreate(nPlayer);
            return retVal;
        }

        /// <summary>
        /// nMode is an enumPlayListModes value passed with the path; file access happens inside the
        /// control.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListLoad(short nPlayer, string strPathname, AMP3DJLib.enumPlayListModes nMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListLoad", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListLoad(nPlayer, strPathname, nMode);
            return retVal;
        }

        /// <summary>
        /// nFormat picks the output format via enumPlayListFormats; the path is written by the
        /// control, not by .NET file code.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListSave(short nPlayer, string strPathname, AMP3DJLib.enumPlayListFormats nFormat) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListSave", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListSave(nPlayer, strPathname, nFormat);
            return retVal;
        }

        /// <summary>
        /// Count as a short, which limits item indexes used by the other playlist methods to the
        /// short range.
        /// </summary>
        public virtual short PlayListGetCount(short nPlayer) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListGetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.PlayListGetCount(nPlayer);
            return retVal;
        }

        /// <summary>
        /// nString is an enumPlayListFieldsForDj selecting which field of item nItem is returned.
        /// </summary>
        public virtual string PlayListGetItemString(short nPlayer, short nItem, AMP3DJLib.enumPlayListFieldsForDj nString) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListGetItemString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.PlayListGetItemString(nPlayer, nItem, nString);
            return retVal;
        }

        /// <summary>
        /// nIndex sets where the item goes; the wrapper does no insertion logic or bounds check.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListAddItem(short nPlayer, string strPathname, short nIndex) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListAddItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListAddItem(nPlayer, strPathname, nIndex);
            return retVal;
        }

        /// <summary>
        /// Removal by index is done by the control; indexes of later items are whatever the control
        /// makes them after the call.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListRemoveItem(short nPlayer, short nIndex) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListRemoveItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListRemoveItem(nPlayer, nIndex);
            return retVal;
        }

        /// <summary>
        /// Both indexes go through unchanged; no check that they differ or lie within
        /// PlayListGetCount.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListMoveItem(short nPlayer, short nOldIndex, short nNewIndex) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListMoveItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListMoveItem(nPlayer, nOldIndex, nNewIndex);
            return retVal;
        }

        /// <summary>
        /// AxHost calls this to hook up events once the control exists; any exception is swallowed,
        /// so a failed connection leaves the control working but silently raising no events.
        /// </summary>
        protected override void CreateSink() {
            try {
                // The multicaster is given this instance so it can call back into the RaiseOn
                // methods below when the control fires events.
                this.eventMulticaster = new AxAmp3djEventMulticaster(this);
                // Building the cookie with ocx, the multicaster and the _DAmp3djEvents type
                // advises the connection point; the cookie is kept so DetachSink can undo exactly
                // this connection.
                this.cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(AMP3DJLib._DAmp3djEvents));
            }
            catch (System.Exception ) {
            }
        }

        /// <summary>
        /// AxHost calls this when tearing down event hookup; errors are swallowed so teardown
        /// always continues.
        /// </summary>
        protected override void DetachSink() {
            try {
                // If CreateSink never assigned cookie, this throws and the empty catch absorbs it,
                // so DetachSink is harmless even after a failed connection.
                this.cookie.Disconnect();
            }
            catch (System.Exception ) {
            }
        }

        /// <summary>
        /// AxHost calls this after the control is created so the wrapper can take its typed
        /// interface.
        /// </summary>
        protected override void AttachInterfaces() {
            try {
                // A failed cast is swallowed and ocx stays null, so every forwarding method above
                // will throw InvalidActiveXStateException instead of calling COM.
                this.ocx = ((AMP3DJLib._DAmp3dj)(this.GetOcx()));
            }
            catch (System.Exception ) {
            }
        }

        /// <summary>
        /// Called by the multicaster; when no handler is subscribed the event is dropped, and
        /// sender and e are passed to the handler unchanged.
        /// </summary>
        internal void RaiseOnCastingPlayerDone(object sender, _DAmp3djEvents_CastingPlayerDoneEvent e) {
            if ((this.castingPlayerDoneHandler != null)) {
                this.castingPlayerDoneHandler(sender, e);
            }
        }
        
        /// <summary>
        /// Same pattern: invoke castingStreamMixerStartHandler only if it is non-null, otherwise
        /// drop the event.
        /// </summary>
        internal void RaiseOnCastingStreamMixerStart(object sender, _DAmp3djEvents_CastingStreamMixerStartEvent e) {
            if ((this.castingStreamMixerStartHandler != null)) {
                this.castingStreamMixerStartHandler(sender, e);
            }
        }
        
        /// <summary>
        /// Same guard-then-invoke pattern for the stream mixer stop event.
        /// </summary>
        internal void RaiseOnCastingStreamMixerStop(object sender, _DAmp3djEvents_CastingStreamMixerStopEvent e) {
            if ((this.castingStreamMixerStopHandler != null)) {
                this.castingStreamMixerStopHandler(sender, e);
            }
        }
        
        /// <summary>
        /// Forwards the volume automation point event only when a handler is attached.
        /// </summary>
        internal void RaiseOnVolumeAutomationPointReached(object sender, _DAmp3djEvents_VolumeAutomationPointReachedEvent e) {
            if ((this.volumeAutomationPointReachedHandler != null)) {
                this.volumeAutomationPointReachedHandler(sender, e);
            }
        }
        
        /// <summary>
        /// Forwards the volume automation loaded event only when a handler is attached.
        /// </summary>
        internal void RaiseOnVolumeAutomationLoaded(object sender, _DAmp3djEvents_VolumeAutomationLoadedEvent e) {
            if ((this.volumeAutomationLoadedHandler != null)) {
                this.volumeAutomationLoadedHandler(sender, e);
            }
        }
        
        /// <summary>
        /// Forwards the curve designer change event only when a handler is attached.
        /// </summary>
        internal void RaiseOnVolumeCurveDesignerChanged(object sender, _DAmp3djEvents_VolumeCurveDesignerChangedEvent e) {
            if ((this.volumeCurveDesignerChangedHandler != null)) {
                this.volumeCurveDesignerChangedHandler(sender, e);
            }
        }
        
        /// <summary>
        /// Forwards the lyrics event with its original sender and arguments; with no subscriber
        /// nothing happens.
        /// </summary>
        internal void RaiseOnSoundLyricsAvailable(object sender, _DAmp3djEvents_SoundLyricsAvailableEvent e) {
            if ((this.soundLyricsAvailableHandler != null)) {
                this.soundLyricsAvailableHandler(sender, e);
            }
        }
    }
}
