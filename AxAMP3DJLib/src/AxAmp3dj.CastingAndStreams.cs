/*
 * Forwards a group of calls on a hosted ActiveX audio control to the control's interface held in
 * the ocx field. The calls cover casting, stream mixers, per-player stream output, playlist
 * automation, WAV chunk and tag queries, filters and WMA bitrate lookups. Every method follows one
 * pattern. If ocx is null it throws AxHost.InvalidActiveXStateException carrying its own name and
 * MethodInvoke; otherwise it passes its arguments through unchanged and returns the control's
 * result as is. The control must therefore be attached before any call. The casting calls are
 * linked by an int id that the create and open methods return and the start, stop and query
 * methods take.
 */
namespace AxAMP3DJLib
{
    public partial class AxAmp3dj : System.Windows.Forms.AxHost
    {
        /// <summary>
        /// Returns the control's string for the player unchanged. No null or empty check is made,
        /// so a caller that displays or parses it handles those cases itself.
        /// </summary>
        public virtual string GetWmaCodecString(short nPlayer)
        {
            // This null test is the only state check in each method. It runs before any argument
            // is looked at, so with no attached interface even an invalid player number produces
            // this exception rather than a control error code.
            if ((this.ocx == null))
            {
                // The method name string is what the exception reports. It must match the
                // enclosing method when this block is copied, since it is the only clue in the
                // message to which call failed.
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetWmaCodecString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // nPlayer goes through as a short with no range check; judging whether it is valid is
            // left to the control.
            string retVal = this.ocx.GetWmaCodecString(nPlayer);
            return retVal;
        }
        
        /// <summary>
        /// Takes no arguments and returns nothing. After the null check it only invokes the
        /// control's AboutBox, so the caller gets no result to test.
        /// </summary>
        public virtual void AboutBox()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AboutBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.AboutBox();
        }
        
        /// <summary>
        /// Passes fourteen settings straight to the control in the same order. It returns the
        /// control's int, which has the same type as the nCastingUniqueId taken by CastingStart,
        /// CastingStop, CastingSetTitle and the other casting calls below. Nothing here checks that
        /// the server, password or mount strings are non-null, or that fEncodeValue suits
        /// nEncodeMode. How those two pair up is judged only by the control.
        /// </summary>
        public virtual int CastingCreateFromStreamMixer(short nStreamMixerID, string strServer, string strPassword, string strIcecastMountName, AMP3DJLib.enumEncodingFormats nEncodeFormat, string strName, string strURL, string strGenre, string strHeaders, string strIcecastDescription, AMP3DJLib.enumCastEncodeModes nEncodeMode, float fEncodeValue, int nResampleFrequency, short nChannels)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CastingCreateFromStreamMixer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Argument order must follow the interface declaration exactly. Nine string arguments
            // are split by only one enum, so a swap would still compile and would, for example,
            // send the genre as the URL.
            int retVal = this.ocx.CastingCreateFromStreamMixer(nStreamMixerID, strServer, strPassword, strIcecastMountName, nEncodeFormat, strName, strURL, strGenre, strHeaders, strIcecastDescription, nEncodeMode, fEncodeValue, nResampleFrequency, nChannels);
            return retVal;
        }
        
        /// <summary>
        /// Same argument list and forwarding as CastingCreateFromStreamMixer, except that the
        /// source is a player number rather than a stream mixer id. Both are short, so passing one
        /// where the other is meant compiles without warning.
        /// </summary>
        public virtual int CastingCreateFromPlayer(short nPlayer, string strServer, string strPassword, string strIcecastMountName, AMP3DJLib.enumEncodingFormats nEncodeFormat, string strName, string strURL, string strGenre, string strHeaders, string strIcecastDescription, AMP3DJLib.enumCastEncodeModes nEncodeMode, float fEncodeValue, int nResampleFrequency, short nChannels)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CastingCreateFromPlayer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.CastingCreateFromPlayer(nPlayer, strServer, strPassword, strIcecastMountName, nEncodeFormat, strName, strURL, strGenre, strHeaders, strIcecastDescription, nEncodeMode, fEncodeValue, nResampleFrequency, nChannels);
            return retVal;
        }
        
        /// <summary>
        /// Takes an id of the int kind returned by the casting create and open methods. The
        /// enumErrorCodes result is returned without inspection, so a failed start raises no
        /// exception here and the caller must test the code.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes CastingStart(int nCastingUniqueId)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CastingStart", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.CastingStart(nCastingUniqueId);
            return retVal;
        }
        
        /// <summary>
        /// Mirror of CastingStart, with the same id and the same unexamined error code.
        /// CastingIsActive is the query that reports a bool for the same id.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes CastingStop(int nCastingUniqueId)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CastingStop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.CastingStop(nCastingUniqueId);
            return retVal;
        }
        
        /// <summary>
        /// Forwards a title and URL for a casting id. Both strings go through untouched, null or
        /// empty included.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes CastingSetTitle(int nCastingUniqueId, string strTitle, string strURL)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CastingSetTitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.CastingSetTitle(nCastingUniqueId, strTitle, strURL);
            return retVal;
        }
        
        /// <summary>
        /// Returns the control's statistics as one string. The wrapper does no XML parsing, so a
        /// caller that loads the result with an XML reader must handle an empty or unparsable
        /// string itself.
        /// </summary>
        public virtual string CastingGetXmlStatistics(int nCastingUniqueId)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CastingGetXmlStatistics", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.CastingGetXmlStatistics(nCastingUniqueId);
            return retVal;
        }
        
        /// <summary>
        /// Returns an int, yet every method here that takes a stream mixer id declares it short,
        /// and StreamMixerGetIdFromOutput also returns short. A caller passing this result on must
        /// narrow it. An unchecked cast keeps only the low 16 bits, so 40000 would become -25536.
        /// </summary>
        public virtual int StreamMixerCreate(short nOutput, int nFrequency, short nChannels)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamMixerCreate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.StreamMixerCreate(nOutput, nFrequency, nChannels);
            return retVal;
        }
        
        /// <summary>
        /// Forwards a mixer id and a player number, in that order. Both are short, so a call with
        /// the two reversed still compiles, and only the returned error code shows the outcome.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes StreamMixerPlayerAdd(short nStreamMixerID, short nPlayer)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamMixerPlayerAdd", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.StreamMixerPlayerAdd(nStreamMixerID, nPlayer);
            return retVal;
        }
        
        /// <summary>
        /// Counterpart of StreamMixerPlayerAdd, with the same mixer-then-player order and an error
        /// code as the only feedback.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes StreamMixerPlayerRemove(short nStreamMixerID, short nPlayer)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamMixerPlayerRemove", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.StreamMixerPlayerRemove(nStreamMixerID, nPlayer);
            return retVal;
        }
        
        /// <summary>
        /// nScaleType selects the scale the level is reported in. To round-trip a value read here,
        /// write it back with StreamVolumeSet using the same scale.
        /// </summary>
        public virtual float StreamVolumeGet(short nPlayer, AMP3DJLib.enumVolumeScales nScaleType)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamVolumeGet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The explicit cast fixes the wrapper's return type as float, whatever numeric type
            // the interface method declares.
            float retVal = ((float)(this.ocx.StreamVolumeGet(nPlayer, nScaleType)));
            return retVal;
        }
        
        /// <summary>
        /// The argument order differs from StreamVolumeGet: here the value comes before the scale
        /// type.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes StreamVolumeSet(short nPlayer, float fValue, AMP3DJLib.enumVolumeScales nScaleType)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamVolumeSet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.StreamVolumeSet(nPlayer, fValue, nScaleType);
            return retVal;
        }
        
        /// <summary>
        /// Delivers the balance through the ref argument rather than the return value. The caller
        /// should read the returned code before relying on fValue, because the wrapper checks
        /// neither.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes StreamBalanceGet(short nPlayer, ref float fValue)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamBalanceGet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Because ref is two-way, whatever fValue holds before the call is also handed to the
            // control, and the control can write straight into the caller's variable.
            AMP3DJLib.enumErrorCodes retVal = this.ocx.StreamBalanceGet(nPlayer, ref fValue);
            return retVal;
        }
        
        /// <summary>
        /// Sets the balance that StreamBalanceGet reads back. The float is sent as given, with no
        /// clamping to any range in this wrapper.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes StreamBalanceSet(short nPlayer, float fValue)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamBalanceSet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.StreamBalanceSet(nPlayer, fValue);
            return retVal;
        }
        
        /// <summary>
        /// Returns an output device index as a short of the same kind that StreamOutputDeviceSet
        /// takes as nIndex, so a value read here can be written back unchanged.
        /// </summary>
        public virtual short StreamOutputDeviceGet(short nPlayer)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamOutputDeviceGet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.StreamOutputDeviceGet(nPlayer);
            return retVal;
        }
        
        /// <summary>
        /// Forwards the player number and device index in that order. Both are short, so swapping
        /// them compiles, and an out-of-range index is reported only through the returned code.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes StreamOutputDeviceSet(short nPlayer, short nIndex)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamOutputDeviceSet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.StreamOutputDeviceSet(nPlayer, nIndex);
            return retVal;
        }
        
        /// <summary>
        /// Returns an enumSpeakers value of the same type StreamOutputSpeakerSet accepts, so saving
        /// and restoring a player's speaker choice needs no conversion.
        /// </summary>
        public virtual AMP3DJLib.enumSpeakers StreamOutputSpeakerGet(short nPlayer)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamOutputSpeakerGet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumSpeakers retVal = this.ocx.StreamOutputSpeakerGet(nPlayer);
            return retVal;
        }
        
        /// <summary>
        /// Forwards the enum as given; a value cast from an int outside the enum's named members
        /// still reaches the control.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes StreamOutputSpeakerSet(short nPlayer, AMP3DJLib.enumSpeakers nSpeaker)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamOutputSpeakerSet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.StreamOutputSpeakerSet(nPlayer, nSpeaker);
            return retVal;
        }
        
        /// <summary>
        /// Both player numbers are passed in the given order. Nothing checks that they differ, so
        /// the same player given twice goes to the control as is.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes StreamOutputSpeakerSwap(short nFirstPlayer, short nSecondPlayer)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamOutputSpeakerSwap", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.StreamOutputSpeakerSwap(nFirstPlayer, nSecondPlayer);
            return retVal;
        }
        
        /// <summary>
        /// The player is a short while the rate is an int. The returned code is the only sign of
        /// whether the control accepted the rate.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes SetSampleRate(short nPlayer, int nSampleRate)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetSampleRate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.SetSampleRate(nPlayer, nSampleRate);
            return retVal;
        }
        
        /// <summary>
        /// Returns the int value of the same kind SetSampleRate takes, read from the control for
        /// that player.
        /// </summary>
        public virtual int GetSampleRate(short nPlayer)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetSampleRate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetSampleRate(nPlayer);
            return retVal;
        }
        
        /// <summary>
        /// nIndex is an int here but a short in the PlayListItem methods below. They are separate
        /// parameters and cannot be exchanged without a cast.
        /// </summary>
        public virtual string CuePointsGetName(short nPlayer, int nIndex)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CuePointsGetName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.CuePointsGetName(nPlayer, nIndex);
            return retVal;
        }
        
        /// <summary>
        /// Takes only a player number and returns an error code. It is the simplest entry among the
        /// playlist automation calls that follow.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListCreateAutomation(short nPlayer)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListCreateAutomation", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListCreateAutomation(nPlayer);
            return retVal;
        }
        
        /// <summary>
        /// The path and both enums are forwarded unchanged. nPositionUnit and nScaleType decide the
        /// units the control writes, so a file saved with one scale should be read with that same
        /// scale in mind.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListSaveAutomation(short nPlayer, string strPathname, AMP3DJLib.enumVolumeAutomationPosUnits nPositionUnit, AMP3DJLib.enumVolumeScales nScaleType)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListSaveAutomation", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListSaveAutomation(nPlayer, strPathname, nPositionUnit, nScaleType);
            return retVal;
        }
        
        /// <summary>
        /// Takes enumBoolean, not bool, so the caller must pass the library's enum value rather
        /// than a C# true or false.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListStop(short nPlayer, AMP3DJLib.enumBoolean bStopCurrSound)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListStop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListStop(nPlayer, bStopCurrSound);
            return retVal;
        }
        
        /// <summary>
        /// The three float positions are all read in the single unit chosen by nPositionUnit. They
        /// sit side by side, so a swap of start, mix or end compiles silently.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListItemVolAutomSetMixPos(short nPlayer, short nIndex, AMP3DJLib.enumVolumeAutomationPosUnits nPositionUnit, float fStartPos, float fMixPos, float fEndPos)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListItemVolAutomSetMixPos", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListItemVolAutomSetMixPos(nPlayer, nIndex, nPositionUnit, fStartPos, fMixPos, fEndPos);
            return retVal;
        }
        
        /// <summary>
        /// Forwards nine arguments, with position and volume each paired to its own unit or scale
        /// enum. A position given in one unit with the enum naming another is passed on without
        /// conversion.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListItemVolAutomPointAdd(short nPlayer, short nIndex, string strVolumePointName, AMP3DJLib.enumVolumeAutomationPosUnits nPositionUnit, float fPosition, AMP3DJLib.enumVolumeScales nVolumeScaleType, float fVolumeLevel, AMP3DJLib.enumVolumeCurves nCurveType, int nDesignerUniqueId)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListItemVolAutomPointAdd", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListItemVolAutomPointAdd(nPlayer, nIndex, strVolumePointName, nPositionUnit, fPosition, nVolumeScaleType, fVolumeLevel, nCurveType, nDesignerUniqueId);
            return retVal;
        }
        
        /// <summary>
        /// Removes a point by the same player, item index and name used in
        /// PlayListItemVolAutomPointAdd. The name must match what was added for the control to find
        /// it.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListItemVolAutomPointRemove(short nPlayer, short nIndex, string strVolumePointName)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListItemVolAutomPointRemove", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListItemVolAutomPointRemove(nPlayer, nIndex, strVolumePointName);
            return retVal;
        }
        
        /// <summary>
        /// Like the volume point add, but it carries only a name and a position in nPositionUnit,
        /// with no level or curve.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListItemCuePointAdd(short nPlayer, short nIndex, string strCuePointName, AMP3DJLib.enumVolumeAutomationPosUnits nPositionUnit, float fPosition)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListItemCuePointAdd", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListItemCuePointAdd(nPlayer, nIndex, strCuePointName, nPositionUnit, fPosition);
            return retVal;
        }
        
        /// <summary>
        /// Counterpart of PlayListItemCuePointAdd, keyed by player, item index and cue point name.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListItemCuePointRemove(short nPlayer, short nIndex, string strCuePointName)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListItemCuePointRemove", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListItemCuePointRemove(nPlayer, nIndex, strCuePointName);
            return retVal;
        }
        
        /// <summary>
        /// Takes the enumDriverTypes value that GetOutputDeviceDriverType also returns, so a type
        /// read from an output can be passed here directly.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes InitDriversType(AMP3DJLib.enumDriverTypes nDriversType)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("InitDriversType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.InitDriversType(nDriversType);
            return retVal;
        }
        
        /// <summary>
        /// nOutput is a short output number, the same kind StreamMixerCreate and
        /// StreamMixerGetIdFromOutput take.
        /// </summary>
        public virtual AMP3DJLib.enumDriverTypes GetOutputDeviceDriverType(short nOutput)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetOutputDeviceDriverType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumDriverTypes retVal = this.ocx.GetOutputDeviceDriverType(nOutput);
            return retVal;
        }
        
        /// <summary>
        /// Returns the mixer id as a short. It can go straight to StreamMixerPlayerAdd and the
        /// other short mixer-id parameters, unlike the int from StreamMixerCreate.
        /// </summary>
        public virtual short StreamMixerGetIdFromOutput(short nOutput)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamMixerGetIdFromOutput", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.StreamMixerGetIdFromOutput(nOutput);
            return retVal;
        }
        
        /// <summary>
        /// This is one of three WAV chunk queries split by result type: string, int, or binary
        /// through a buffer. Each takes its own enum, so a field must be asked for through the
        /// method whose enum lists it.
        /// </summary>
        public virtual string GetWavChunkStringInfo(short nPlayer, AMP3DJLib.enumWavChunkStringInfo nInfoField)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetWavChunkStringInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.GetWavChunkStringInfo(nPlayer, nInfoField);
            return retVal;
        }
        
        /// <summary>
        /// Returns an int with no separate error code, so the wrapper gives no way to tell a failed
        /// query from a genuine value.
        /// </summary>
        public virtual int GetWavChunkNumericInfo(short nPlayer, AMP3DJLib.enumWavChunkNumericInfo nInfoField)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetWavChunkNumericInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetWavChunkNumericInfo(nPlayer, nInfoField);
            return retVal;
        }
        
        /// <summary>
        /// The buffer travels as an object beside a separate length. The wrapper passes both as
        /// given without comparing them, so keeping nBufferLen consistent with the buffer is the
        /// caller's job.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes GetWavChunkBinaryInfo(short nPlayer, AMP3DJLib.enumWavChunkBinaryInfo nInfoField, object pBuffer, int nBufferLen)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetWavChunkBinaryInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.GetWavChunkBinaryInfo(nPlayer, nInfoField, pBuffer, nBufferLen);
            return retVal;
        }
        
        /// <summary>
        /// Returns the tag field as a string exactly as the control gives it.
        /// </summary>
        public virtual string GetFileTagField(short nPlayer, AMP3DJLib.enumTagFields nField)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetFileTagField", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.GetFileTagField(nPlayer, nField);
            return retVal;
        }
        
        /// <summary>
        /// Takes no arguments and reports only through an error code.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes CdNavigateToPurchasePage()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CdNavigateToPurchasePage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.CdNavigateToPurchasePage();
            return retVal;
        }
        
        /// <summary>
        /// Returns a short rather than a bool. The wrapper does not map it, so callers compare it
        /// with whatever value the control uses for a present chunk.
        /// </summary>
        public virtual short IsWavChunkAvailable(short nPlayer, string strChunkId)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsWavChunkAvailable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.IsWavChunkAvailable(nPlayer, strChunkId);
            return retVal;
        }
        
        /// <summary>
        /// Forwards the player, artist and title and returns a code. The wrapper keeps nothing
        /// between this call and SoundLyricsGet; the two share only nPlayer.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes SoundLyricsRequest(short nPlayer, string strArtist, string strTitle)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SoundLyricsRequest", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.SoundLyricsRequest(nPlayer, strArtist, strTitle);
            return retVal;
        }
        
        /// <summary>
        /// Returns the control's lyrics string for the player without any check for null or empty.
        /// </summary>
        public virtual string SoundLyricsGet(short nPlayer)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SoundLyricsGet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.SoundLyricsGet(nPlayer);
            return retVal;
        }
        
        /// <summary>
        /// As with GetWavChunkBinaryInfo, the buffer object and its length are forwarded
        /// separately, and only the caller keeps them in step.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes LoadSoundFastFromMemory(short nPlayer, object pBuffer, int nBufferLen)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LoadSoundFastFromMemory", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.LoadSoundFastFromMemory(nPlayer, pBuffer, nBufferLen);
            return retVal;
        }
        
        /// <summary>
        /// The frequency, channel and bit-depth arguments describe data later given to
        /// StreamQueuePushData. If that data is PCM in this layout, 44100 Hz, 2 channels and 16
        /// bits make 4 bytes per frame, so one second is 176400 bytes.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes StreamQueueCreate(short nPlayer, int nFrequency, short nChannels, short nBitsPerSample)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamQueueCreate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.StreamQueueCreate(nPlayer, nFrequency, nChannels, nBitsPerSample);
            return retVal;
        }
        
        /// <summary>
        /// nBufferLength is passed beside the buffer unchecked. It should be a whole number of
        /// frames for the format set in StreamQueueCreate; with 4-byte frames, 1000 bytes is 250
        /// frames.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes StreamQueuePushData(short nPlayer, object pBuffer, int nBufferLength)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamQueuePushData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.StreamQueuePushData(nPlayer, pBuffer, nBufferLength);
            return retVal;
        }
        
        /// <summary>
        /// Forwards the path, insertion index and tag string in that order. The index is a short,
        /// and the tag goes through untouched.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListAddItemWithTag(short nPlayer, string strPathname, short nIndex, string strTag)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayListAddItemWithTag", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlayListAddItemWithTag(nPlayer, strPathname, nIndex, strTag);
            return retVal;
        }
        
        /// <summary>
        /// Returns the handle as an int. To use it where an IntPtr is expected, wrap it with new
        /// IntPtr(value).
        /// </summary>
        public virtual int GetHwnd()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetHwnd", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetHwnd();
            return retVal;
        }
        
        /// <summary>
        /// Four floats sit in a row: two frequencies, a gain and a transition time. Their order
        /// must match the interface, since a swap compiles without warning.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes FilterApply(short nPlayer, AMP3DJLib.enumFilterNames nFilterName, AMP3DJLib.enumFilterTypes nFilterType, float fFrequency1, float fFrequency2, float fGain, float fTransitionTime)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FilterApply", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.FilterApply(nPlayer, nFilterName, nFilterType, fFrequency1, fFrequency2, fGain, fTransitionTime);
            return retVal;
        }
        
        /// <summary>
        /// Takes only the player number, so it gives no way to clear a single filter chosen by
        /// name.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes FilterReset(short nPlayer)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FilterReset", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.FilterReset(nPlayer);
            return retVal;
        }
        
        /// <summary>
        /// Returns a count of bitrates for one frequency and channel pair. WmaBitrateGet must be
        /// called with the same pair for its nIndexBitrate to refer to the entries counted here.
        /// </summary>
        public virtual short WmaBitrateCount(int nFrequency, short nChannels)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WmaBitrateCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.WmaBitrateCount(nFrequency, nChannels);
            return retVal;
        }
        
        /// <summary>
        /// The int returned has the same type as the nBitrate taken by the CastingWma open methods,
        /// so a value read here can be passed there directly.
        /// </summary>
        public virtual int WmaBitrateGet(int nFrequency, short nChannels, short nIndexBitrate)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WmaBitrateGet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.WmaBitrateGet(nFrequency, nChannels, nIndexBitrate);
            return retVal;
        }
        
        /// <summary>
        /// Returns an int id of the same kind the other casting calls take. Credentials go through
        /// as plain strings exactly as supplied.
        /// </summary>
        public virtual int CastingWmaPubPointOpenForStreamMixer(short nStreamMixerID, string strUrlPublishingPoint, string strUsername, string strPassword, int nBitrate)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CastingWmaPubPointOpenForStreamMixer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.CastingWmaPubPointOpenForStreamMixer(nStreamMixerID, strUrlPublishingPoint, strUsername, strPassword, nBitrate);
            return retVal;
        }
        
        /// <summary>
        /// Same as the stream mixer version, with a short player number as the source instead of a
        /// mixer id.
        /// </summary>
        public virtual int CastingWmaPubPointOpenForPlayer(short nPlayer, string strUrlPublishingPoint, string strUsername, string strPassword, int nBitrate)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CastingWmaPubPointOpenForPlayer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.CastingWmaPubPointOpenForPlayer(nPlayer, strUrlPublishingPoint, strUsername, strPassword, nBitrate);
            return retVal;
        }
        
        /// <summary>
        /// The output port is a string here, while CastingWmaGetInfo reports the port back as an
        /// int through a ref argument.
        /// </summary>
        public virtual int CastingWmaNetworkOpenForStreamMixer(short nStreamMixerID, string strOutputPort, int nMaxClients, int nBitrate)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CastingWmaNetworkOpenForStreamMixer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.CastingWmaNetworkOpenForStreamMixer(nStreamMixerID, strOutputPort, nMaxClients, nBitrate);
            return retVal;
        }
        
        /// <summary>
        /// Player-sourced twin of CastingWmaNetworkOpenForStreamMixer, with the same argument order
        /// and int id result.
        /// </summary>
        public virtual int CastingWmaNetworkOpenForPlayer(short nPlayer, string strOutputPort, int nMaxClients, int nBitrate)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CastingWmaNetworkOpenForPlayer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.CastingWmaNetworkOpenForPlayer(nPlayer, strOutputPort, nMaxClients, nBitrate);
            return retVal;
        }
        
        /// <summary>
        /// Forwards a tag name and text for a casting id; both strings pass unchanged.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes CastingWmaSetTag(int nCastingUniqueId, string strTagName, string strTagText)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CastingWmaSetTag", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.CastingWmaSetTag(nCastingUniqueId, strTagName, strTagText);
            return retVal;
        }
        
        /// <summary>
        /// Fills two ints through ref arguments and returns a code. Both caller variables are
        /// handed over by reference, so their values after the call come from the control.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes CastingWmaGetInfo(int nCastingUniqueId, ref int nConnectedClients, ref int nOutputPort)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CastingWmaGetInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.CastingWmaGetInfo(nCastingUniqueId, ref nConnectedClients, ref nOutputPort);
            return retVal;
        }
        
        /// <summary>
        /// Returns a real bool, unlike IsWavChunkAvailable and the enumBoolean parameters elsewhere
        /// in this part.
        /// </summary>
        public virtual bool CastingIsActive(int nCastingUniqueId)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CastingIsActive", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.CastingIsActive(nCastingUniqueId);
            return retVal;
        }
        
        /// <summary>
        /// Returns the count used to bound nIndexIP in CastingWmaConnectedIPGetDesc for the same
        /// casting id.
        /// </summary>
        public virtual int CastingWmaConnectedIPGetCount(int nCastingUniqueId)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CastingWmaConnectedIPGetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.CastingWmaConnectedIPGetCount(nCastingUniqueId);
            return retVal;
        }
        
        /// <summary>
        /// Takes an int index paired with the count from CastingWmaConnectedIPGetCount. The count
        /// can change between the two calls, so the wrapper gives no guarantee the index is still
        /// in range.
        /// </summary>
        public virtual string CastingWmaConnectedIPGetDesc(int nCastingUniqueId, int nIndexIP)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CastingWmaConnectedIPGetDesc", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.CastingWmaConnectedIPGetDesc(nCastingUniqueId, nIndexIP);
            return retVal;
        }
        
        /// <summary>
        /// Uses enumBoolean for the switch, followed by three percentage floats. As in FilterApply,
        /// their order must match the interface because a swap compiles.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes NormalizationEnable(short nPlayer, AMP3DJLib.enumBoolean bEnable, float fTargetLevelPerc, float fBelowLevelPerc, float fAboveLevelPerc)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("NormalizationEnable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.NormalizationEnable(nPlayer, bEnable, fTargetLevelPerc, fBelowLevelPerc, fAboveLevelPerc);
            return retVal;
        }
        
        /// <summary>
        /// Takes only a player number and forwards it, returning the control's error code as the
        /// sole result.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes StreamOutputSpeakersRearAndCenterSwap(short nPlayer)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamOutputSpeakersRearAndCenterSwap", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            AMP3DJLib.enumErrorCodes retVal = this.ocx.StreamOutputSpeakersRearAndCenterSwap(nPlayer);
            return retVal;
        }
    }
}
