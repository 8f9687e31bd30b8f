/*
 * Exposes a group of the hosted audio control's methods as public virtual methods on the
 * AxHost-derived wrapper: extension registration, recorder and memory loading, microphone mixer,
 * beat detection, playlists, speaker pre-amplifier, triggers, cue points, lyric files, equalizer
 * bands, raw loading, pitch, silence detection and hardware mixing. Every method takes the same
 * path. It checks the shared ocx field, and if ocx is null it throws
 * AxHost.InvalidActiveXStateException naming itself with MethodInvoke. Otherwise it forwards its
 * arguments unchanged to the same-named member on ocx and casts the result to its declared type.
 * No method here keeps its own state or enforces a call order, and error codes come back as return
 * values, not exceptions.
 */
namespace AxAMP3DJLib
{
    using System;
    using System.Windows.Forms;
    using Microsoft.VisualC;
    using System.Security.Permissions;

    
    public partial class AxAmp3dj : AxHost
    {
        /// <summary>
        /// Forwards the extension string to ocx as is, with no null, empty or format check here, so
        /// ocx alone decides what to do with it. Being void, it returns no error code, unlike most
        /// methods in this class.
        /// </summary>
        public virtual void AudioExtensionAdd(System.String strExtension)
        {
          // Every method in this class starts with this null check on ocx, so no call reaches a
          // null reference. The exception carries the method name and MethodInvoke, which tells
          // the caller which call failed.
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("AudioExtensionAdd", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          ocx.AudioExtensionAdd(strExtension);
        }
        /// <summary>
        /// The recorder control is passed as a raw window handle held in an int. bMono,
        /// nInputDevice and nInputChannel are forwarded untouched. The wrapper neither validates
        /// the handle nor checks that the device and channel indexes are in range.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlaySoundFromRecorderEx(short nPlayer, int hWndRecorderCtrl, AMP3DJLib.enumBoolean bMono, short nInputDevice, short nInputChannel)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("PlaySoundFromRecorderEx", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          // The value from ocx is cast to enumErrorCodes and returned without being inspected. A
          // failure reported by the control therefore reaches the caller as a code rather than an
          // exception, and callers must test it.
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.PlaySoundFromRecorderEx(nPlayer, hWndRecorderCtrl, bMono, nInputDevice, nInputChannel);
          return retVal;
        }
        /// <summary>
        /// pBuffer is typed object, so the caller chooses what buffer to hand over. nBufferLen
        /// travels separately and is not compared with the buffer's real size here, so a length
        /// larger than the buffer is not caught by the wrapper.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes LoadSoundFromMemorySync(short nPlayer, System.Object pBuffer, int nBufferLen)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("LoadSoundFromMemorySync", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.LoadSoundFromMemorySync(nPlayer, pBuffer, nBufferLen);
          return retVal;
        }
        /// <summary>
        /// Setting and reading the microphone volume use the same short nIndex, and the value is
        /// forwarded without being clamped.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes MixerSetMicrophoneVolume(short nIndex, short nValue)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("MixerSetMicrophoneVolume", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.MixerSetMicrophoneVolume(nIndex, nValue);
          return retVal;
        }
        /// <summary>
        /// Returns ocx's value cast to short with no separate error result, so an invalid nIndex
        /// can only show through the number returned.
        /// </summary>
        public virtual short MixerGetMicrophoneVolume(short nIndex)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("MixerGetMicrophoneVolume", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          short retVal = (short)ocx.MixerGetMicrophoneVolume(nIndex);
          return retVal;
        }
        /// <summary>
        /// Mute is set with enumBoolean but read back by MixerGetMicrophoneMute as a plain bool, so
        /// callers convert between the two types when they round-trip the state.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes MixerSetMicrophoneMute(short nIndex, AMP3DJLib.enumBoolean bMute)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("MixerSetMicrophoneMute", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.MixerSetMicrophoneMute(nIndex, bMute);
          return retVal;
        }
        public virtual bool MixerGetMicrophoneMute(short nIndex)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("MixerGetMicrophoneMute", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          bool retVal = (bool)ocx.MixerGetMicrophoneMute(nIndex);
          return retVal;
        }
        /// <summary>
        /// Here and in EqualizerBandSetParams a band is named by its float frequency, while
        /// EqualizerBandGetFrequency reads bands by int index. A caller enumerating by index
        /// therefore passes the frequency read back as the key for removal.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes EqualizerBandRemove(short nPlayer, float fFrequency)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("EqualizerBandRemove", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.EqualizerBandRemove(nPlayer, fFrequency);
          return retVal;
        }
        /// <summary>
        /// Returns ocx's result as int with no error code; the wrapper does not check that a sound
        /// is loaded on nPlayer.
        /// </summary>
        public virtual int GetBitsPerSample(short nPlayer)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("GetBitsPerSample", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          int retVal = (int)ocx.GetBitsPerSample(nPlayer);
          return retVal;
        }
        /// <summary>
        /// Like PlaySoundFromRecorderEx, the source control is named by a window handle passed as
        /// an int and forwarded without checks.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes LoadSoundFromEditingSession(short nPlayer, int hWndEditorCtrl)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("LoadSoundFromEditingSession", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.LoadSoundFromEditingSession(nPlayer, hWndEditorCtrl);
          return retVal;
        }
        /// <summary>
        /// The three floats are passed by ref, so the values ocx writes land in the caller's own
        /// variables, and their values on entry are forwarded too. Check the returned code before
        /// trusting them.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes BeatsDetectGetParams(short nPlayer, ref float fBandWidth, ref float fCenterFreq, ref float fBeatReleaseTime)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("BeatsDetectGetParams", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.BeatsDetectGetParams(nPlayer, ref fBandWidth, ref fCenterFreq, ref fBeatReleaseTime);
          return retVal;
        }
        /// <summary>
        /// Counterpart of BeatsDetectGetParams that takes the same three values by value; none is
        /// range-checked in the wrapper.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes BeatsDetectSetParams(short nPlayer, float fBandWidth, float fCenterFreq, float fBeatReleaseTime)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("BeatsDetectSetParams", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.BeatsDetectSetParams(nPlayer, fBandWidth, fCenterFreq, fBeatReleaseTime);
          return retVal;
        }
        public virtual AMP3DJLib.enumErrorCodes BeatsDetectEnableRT(short nPlayer, AMP3DJLib.enumBoolean bEnable)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("BeatsDetectEnableRT", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.BeatsDetectEnableRT(nPlayer, bEnable);
          return retVal;
        }
        /// <summary>
        /// Each BeatsDetect call is forwarded on its own. Nothing here requires BeatsDetectSetRange
        /// or BeatsDetectSetParams to come first, so any ordering the control expects is the
        /// caller's duty.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes BeatsDetectRequest(short nPlayer)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("BeatsDetectRequest", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.BeatsDetectRequest(nPlayer);
          return retVal;
        }
        /// <summary>
        /// Both positions are forwarded as given. The wrapper does not check that nStartPosition is
        /// non-negative or below nEndPosition, so a reversed range reaches ocx unchanged.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes BeatsDetectSetRange(short nPlayer, int nStartPosition, int nEndPosition)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("BeatsDetectSetRange", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.BeatsDetectSetRange(nPlayer, nStartPosition, nEndPosition);
          return retVal;
        }
        /// <summary>
        /// Returns the count as int with no error code.
        /// </summary>
        public virtual int BeatsDetectGetBeatsCount(short nPlayer)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("BeatsDetectGetBeatsCount", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          int retVal = (int)ocx.BeatsDetectGetBeatsCount(nPlayer);
          return retVal;
        }
        /// <summary>
        /// The wrapper does not compare nBeatIndex with BeatsDetectGetBeatsCount, so range checking
        /// of the index is left entirely to ocx.
        /// </summary>
        public virtual int BeatsDetectGetBeatPos(short nPlayer, int nBeatIndex)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("BeatsDetectGetBeatPos", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          int retVal = (int)ocx.BeatsDetectGetBeatPos(nPlayer, nBeatIndex);
          return retVal;
        }
        /// <summary>
        /// nMode is an enumPlayListModes value passed unchanged. Whatever the name suggests, the
        /// wrapper adds no waiting or threading of its own; the call returns when ocx returns.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListLoadSync(short nPlayer, System.String strPathname, AMP3DJLib.enumPlayListModes nMode)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("PlayListLoadSync", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.PlayListLoadSync(nPlayer, strPathname, nMode);
          return retVal;
        }
        /// <summary>
        /// nIndex is a short here, while other index parameters in this class are int, so positions
        /// are limited to the short range at this boundary. nType selects the item kind and is
        /// forwarded unchanged.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlayListAddItemEx(short nPlayer, System.String strPathname, short nIndex, AMP3DJLib.enumPlayListItemType nType)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("PlayListAddItemEx", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.PlayListAddItemEx(nPlayer, strPathname, nIndex, nType);
          return retVal;
        }
        /// <summary>
        /// The result from ocx is cast to enumSpeakers; no error code accompanies it.
        /// </summary>
        public virtual AMP3DJLib.enumSpeakers GetPlayerSpeaker(short nPlayer)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("GetPlayerSpeaker", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumSpeakers retVal = (AMP3DJLib.enumSpeakers)ocx.GetPlayerSpeaker(nPlayer);
          return retVal;
        }
        /// <summary>
        /// fValue is a ref float that ocx writes into the caller's variable. nScaleType selects the
        /// scale for this read and likewise for PreAmplifierSetSpeakerValue, so a value read with
        /// one scale should be written back with the same one.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PreAmplifierGetSpeakerValue(short nPlayer, AMP3DJLib.enumSpeakers nSpeaker, ref float fValue, AMP3DJLib.enumVolumeScales nScaleType)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("PreAmplifierGetSpeakerValue", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.PreAmplifierGetSpeakerValue(nPlayer, nSpeaker, ref fValue, nScaleType);
          return retVal;
        }
        /// <summary>
        /// Same player, speaker and scale arguments as the getter, with fValue passed by value; the
        /// wrapper does no clamping.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PreAmplifierSetSpeakerValue(short nPlayer, AMP3DJLib.enumSpeakers nSpeaker, float fValue, AMP3DJLib.enumVolumeScales nScaleType)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("PreAmplifierSetSpeakerValue", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.PreAmplifierSetSpeakerValue(nPlayer, nSpeaker, fValue, nScaleType);
          return retVal;
        }
        /// <summary>
        /// Returns the string ocx reports for nPlayer; no null-to-empty conversion is applied here.
        /// </summary>
        public virtual string GetLoadedSoundFile(short nPlayer)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("GetLoadedSoundFile", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          System.String retVal = (System.String)ocx.GetLoadedSoundFile(nPlayer);
          return retVal;
        }
        /// <summary>
        /// Triggers are keyed by the caller-chosen int nTriggerID within a player. TriggersAdd
        /// takes an int position, while TriggersAddPerc takes a float. The other Triggers methods
        /// use the same ID to read, move, enable or remove the entry.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes TriggersAdd(short nPlayer, int nTriggerID, int nTriggerPos)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("TriggersAdd", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.TriggersAdd(nPlayer, nTriggerID, nTriggerPos);
          return retVal;
        }
        /// <summary>
        /// Float-position variant of TriggersAdd; the value is not range-checked in the wrapper.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes TriggersAddPerc(short nPlayer, int nTriggerID, float fTriggerPosPerc)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("TriggersAddPerc", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.TriggersAddPerc(nPlayer, nTriggerID, fTriggerPosPerc);
          return retVal;
        }
        /// <summary>
        /// Removal is by ID. The wrapper does not check that the ID was ever added, so a missing ID
        /// is reported, if at all, by ocx's returned code.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes TriggersRemove(short nPlayer, int nTriggerID)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("TriggersRemove", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.TriggersRemove(nPlayer, nTriggerID);
          return retVal;
        }
        /// <summary>
        /// Triggers are addressed by ID rather than by index, and no index accessor is offered
        /// among these methods, so the count alone does not say which IDs exist.
        /// </summary>
        public virtual int TriggersGetCount(short nPlayer)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("TriggersGetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          int retVal = (int)ocx.TriggersGetCount(nPlayer);
          return retVal;
        }
        /// <summary>
        /// The position getters return a plain int or float with no error code, so a missing
        /// nTriggerID can only show through the value returned.
        /// </summary>
        public virtual int TriggersGetPos(short nPlayer, int nTriggerID)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("TriggersGetPos", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          int retVal = (int)ocx.TriggersGetPos(nPlayer, nTriggerID);
          return retVal;
        }
        /// <summary>
        /// Float counterpart of TriggersGetPos for the same ID.
        /// </summary>
        public virtual float TriggersGetPosPerc(short nPlayer, int nTriggerID)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("TriggersGetPosPerc", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          float retVal = (float)ocx.TriggersGetPosPerc(nPlayer, nTriggerID);
          return retVal;
        }
        /// <summary>
        /// The setters mirror TriggersAdd and TriggersAddPerc, taking an int or a float position
        /// for an ID that should already exist.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes TriggersSetPos(short nPlayer, int nTriggerID, int nTriggerPos)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("TriggersSetPos", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.TriggersSetPos(nPlayer, nTriggerID, nTriggerPos);
          return retVal;
        }
        public virtual AMP3DJLib.enumErrorCodes TriggersSetPosPerc(short nPlayer, int nTriggerID, float fTriggerPosPerc)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("TriggersSetPosPerc", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.TriggersSetPosPerc(nPlayer, nTriggerID, fTriggerPosPerc);
          return retVal;
        }
        /// <summary>
        /// Enabling takes enumBoolean, while TriggersIsEnabled returns bool.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes TriggersEnable(short nPlayer, int nTriggerID, AMP3DJLib.enumBoolean bEnable)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("TriggersEnable", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.TriggersEnable(nPlayer, nTriggerID, bEnable);
          return retVal;
        }
        /// <summary>
        /// Returns a bool cast from ocx with no error code, so a missing ID cannot be told apart
        /// from a disabled one at this level.
        /// </summary>
        public virtual bool TriggersIsEnabled(short nPlayer, int nTriggerID)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("TriggersIsEnabled", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          bool retVal = (bool)ocx.TriggersIsEnabled(nPlayer, nTriggerID);
          return retVal;
        }
        /// <summary>
        /// Cue points are keyed by a name string rather than a numeric ID, and every CuePoints
        /// method that addresses one entry takes strCuePointName. The wrapper does no name
        /// comparison or normalisation; ocx matches the names.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes CuePointsAdd(short nPlayer, System.String strCuePointName, int nCuePointPos)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("CuePointsAdd", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.CuePointsAdd(nPlayer, strCuePointName, nCuePointPos);
          return retVal;
        }
        public virtual AMP3DJLib.enumErrorCodes CuePointsRemove(short nPlayer, System.String strCuePointName)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("CuePointsRemove", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.CuePointsRemove(nPlayer, strCuePointName);
          return retVal;
        }
        /// <summary>
        /// As with triggers, these methods offer no index accessor, so the count alone does not
        /// yield the names of the cue points.
        /// </summary>
        public virtual int CuePointsGetCount(short nPlayer)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("CuePointsGetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          int retVal = (int)ocx.CuePointsGetCount(nPlayer);
          return retVal;
        }
        /// <summary>
        /// Returns the position as int without an error code, so an unknown name can only show
        /// through the value returned.
        /// </summary>
        public virtual int CuePointsGetPos(short nPlayer, System.String strCuePointName)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("CuePointsGetPos", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          int retVal = (int)ocx.CuePointsGetPos(nPlayer, strCuePointName);
          return retVal;
        }
        /// <summary>
        /// Moves the named cue point to nCuePointPos, forwarded without range checks.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes CuePointsSetPos(short nPlayer, System.String strCuePointName, int nCuePointPos)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("CuePointsSetPos", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.CuePointsSetPos(nPlayer, strCuePointName, nCuePointPos);
          return retVal;
        }
        public virtual AMP3DJLib.enumErrorCodes CuePointsEnable(short nPlayer, System.String strCuePointName, AMP3DJLib.enumBoolean bEnable)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("CuePointsEnable", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.CuePointsEnable(nPlayer, strCuePointName, bEnable);
          return retVal;
        }
        /// <summary>
        /// Returns a bool cast with no error code, mirroring TriggersIsEnabled.
        /// </summary>
        public virtual bool CuePointsIsEnabled(short nPlayer, System.String strCuePointName)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("CuePointsIsEnabled", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          bool retVal = (bool)ocx.CuePointsIsEnabled(nPlayer, strCuePointName);
          return retVal;
        }
        /// <summary>
        /// Load and save take a path string that is passed unchanged. The wrapper opens no file
        /// itself, so all file access and its failures happen inside ocx and come back through the
        /// returned code or whatever ocx raises.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes CuePointsLoadFromFile(short nPlayer, System.String strPathname)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("CuePointsLoadFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.CuePointsLoadFromFile(nPlayer, strPathname);
          return retVal;
        }
        public virtual AMP3DJLib.enumErrorCodes CuePointsSaveToFile(short nPlayer, System.String strPathname)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("CuePointsSaveToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.CuePointsSaveToFile(nPlayer, strPathname);
          return retVal;
        }
        /// <summary>
        /// The Lrc methods that follow take the same nPlayer. The wrapper does not check that this
        /// load succeeded before they are called, so callers should test this code first.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes LrcLoad(short nPlayer, System.String strPathname)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("LrcLoad", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.LrcLoad(nPlayer, strPathname);
          return retVal;
        }
        /// <summary>
        /// nTagType selects which tag to read, and the string from ocx is returned as is.
        /// </summary>
        public virtual string LrcIdTagGet(short nPlayer, AMP3DJLib.enumLrcFileIdTags nTagType)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("LrcIdTagGet", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          System.String retVal = (System.String)ocx.LrcIdTagGet(nPlayer, nTagType);
          return retVal;
        }
        /// <summary>
        /// Simple and enhanced time tags have separate counts and separate accessors, so a count
        /// from one must not be used to index the other.
        /// </summary>
        public virtual int LrcTimeTagsSimpleGetCount(short nPlayer)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("LrcTimeTagsSimpleGetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          int retVal = (int)ocx.LrcTimeTagsSimpleGetCount(nPlayer);
          return retVal;
        }
        /// <summary>
        /// Returns the text at nIndex and writes its position into the caller's nPosition through
        /// ref. No error code comes back, and nIndex is not checked against
        /// LrcTimeTagsSimpleGetCount here.
        /// </summary>
        public virtual string LrcTimeTagsSimpleGetAt(short nPlayer, int nIndex, ref int nPosition)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("LrcTimeTagsSimpleGetAt", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          System.String retVal = (System.String)ocx.LrcTimeTagsSimpleGetAt(nPlayer, nIndex, ref nPosition);
          return retVal;
        }
        public virtual int LrcTimeTagsEnhGetCount(short nPlayer)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("LrcTimeTagsEnhGetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          int retVal = (int)ocx.LrcTimeTagsEnhGetCount(nPlayer);
          return retVal;
        }
        /// <summary>
        /// Like the simple accessor, but ocx also writes a duration into the caller's nDuration.
        /// </summary>
        public virtual string LrcTimeTagsEnhGetAt(short nPlayer, int nIndex, ref int nPosition, ref int nDuration)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("LrcTimeTagsEnhGetAt", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          System.String retVal = (System.String)ocx.LrcTimeTagsEnhGetAt(nPlayer, nIndex, ref nPosition, ref nDuration);
          return retVal;
        }
        /// <summary>
        /// The notification switch and timings take no nPlayer, so these calls are not tied to any
        /// one player. The getter returns bool, while the setter takes enumBoolean.
        /// </summary>
        public virtual bool LrcNotifEnableGet()
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("LrcNotifEnableGet", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          bool retVal = (bool)ocx.LrcNotifEnableGet();
          return retVal;
        }
        public virtual AMP3DJLib.enumErrorCodes LrcNotifEnableSet(AMP3DJLib.enumBoolean bEnable)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("LrcNotifEnableSet", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.LrcNotifEnableSet(bEnable);
          return retVal;
        }
        /// <summary>
        /// Void with two ref ints: ocx writes both values into the caller's variables, and no error
        /// code is returned.
        /// </summary>
        public virtual void LrcNotifTimingsGet(ref int nAdvanceTimeFullLine, ref int nRealTimeCompensation)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("LrcNotifTimingsGet", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          ocx.LrcNotifTimingsGet(ref nAdvanceTimeFullLine, ref nRealTimeCompensation);
        }
        /// <summary>
        /// Void counterpart of LrcNotifTimingsGet, so a value the control rejects cannot be
        /// reported through a return value.
        /// </summary>
        public virtual void LrcNotifTimingsSet(int nAdvanceTimeFullLine, int nRealTimeCompensation)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("LrcNotifTimingsSet", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          ocx.LrcNotifTimingsSet(nAdvanceTimeFullLine, nRealTimeCompensation);
        }
        /// <summary>
        /// The detection type is a bare short rather than an enum, and it takes no nPlayer.
        /// </summary>
        public virtual short BpmDetectionTypeGet()
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("BpmDetectionTypeGet", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          short retVal = (short)ocx.BpmDetectionTypeGet();
          return retVal;
        }
        /// <summary>
        /// Forwards the short type unchanged; its validity is judged by ocx and reported in the
        /// returned code.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes BpmDetectionTypeSet(short nType)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("BpmDetectionTypeSet", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.BpmDetectionTypeSet(nType);
          return retVal;
        }
        /// <summary>
        /// Bandwidth and gain travel with the frequency that EqualizerBandRemove also uses as a
        /// band's key.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes EqualizerBandSetParams(short nPlayer, float fFrequency, float fBandWidth, float fGain)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("EqualizerBandSetParams", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.EqualizerBandSetParams(nPlayer, fFrequency, fBandWidth, fGain);
          return retVal;
        }
        /// <summary>
        /// Returns the band frequency at nIndex as a float, usable as the key for
        /// EqualizerBandRemove or EqualizerBandSetParams; no error code is returned.
        /// </summary>
        public virtual float EqualizerBandGetFrequency(short nPlayer, int nIndex)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("EqualizerBandGetFrequency", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          float retVal = (float)ocx.EqualizerBandGetFrequency(nPlayer, nIndex);
          return retVal;
        }
        /// <summary>
        /// The caller supplies the format explicitly through encoding mode, endianness, frequency
        /// and channel count. Each is forwarded unchanged and none is range-checked here, so a zero
        /// nFrequency or nChannels reaches ocx as is.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes LoadSoundFromRawFile(short nPlayer, System.String strPathname, AMP3DJLib.enumRAWEncodeModes nEncodeMode, AMP3DJLib.enumBoolean bIsBigEndian, int nFrequency, int nChannels)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("LoadSoundFromRawFile", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.LoadSoundFromRawFile(nPlayer, strPathname, nEncodeMode, bIsBigEndian, nFrequency, nChannels);
          return retVal;
        }
        /// <summary>
        /// Takes the same format arguments as LoadSoundFromRawFile plus the object buffer and
        /// length pair used by LoadSoundFromMemorySync, with the same lack of length checking.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes LoadSoundFromRawMemory(short nPlayer, System.Object pBuffer, int nBufferLen, AMP3DJLib.enumRAWEncodeModes nEncodeMode, AMP3DJLib.enumBoolean bIsBigEndian, int nFrequency, int nChannels)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("LoadSoundFromRawMemory", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.LoadSoundFromRawMemory(nPlayer, pBuffer, nBufferLen, nEncodeMode, bIsBigEndian, nFrequency, nChannels);
          return retVal;
        }
        /// <summary>
        /// Returns the playback time as int with no error code.
        /// </summary>
        public virtual int GetPlaybackTime(short nPlayer)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("GetPlaybackTime", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          int retVal = (int)ocx.GetPlaybackTime(nPlayer);
          return retVal;
        }
        /// <summary>
        /// Gives the same playback time as a formatted string. The two enumBoolean flags are
        /// forwarded to choose whether hours and milliseconds appear.
        /// </summary>
        public virtual string GetPlaybackTimeString(short nPlayer, AMP3DJLib.enumBoolean bShowHour, AMP3DJLib.enumBoolean bShowMs)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("GetPlaybackTimeString", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          System.String retVal = (System.String)ocx.GetPlaybackTimeString(nPlayer, bShowHour, bShowMs);
          return retVal;
        }
        /// <summary>
        /// Float pitch setter; the value reaches ocx without clamping.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes SetPitchFloat(short nPlayer, float fPitch)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("SetPitchFloat", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.SetPitchFloat(nPlayer, fPitch);
          return retVal;
        }
        public virtual float GetPitchFloat(short nPlayer)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("GetPitchFloat", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          float retVal = (float)ocx.GetPitchFloat(nPlayer);
          return retVal;
        }
        /// <summary>
        /// The two thresholds go in by value, and the detected initial and final positions come
        /// back through the ref ints. Read those only after checking the returned code.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes DetectSoundSilence(short nPlayer, int nThresholdInitial, int nThresholdFinal, ref int nInitialPosition, ref int nFinalPosition)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("DetectSoundSilence", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.DetectSoundSilence(nPlayer, nThresholdInitial, nThresholdFinal, ref nInitialPosition, ref nFinalPosition);
          return retVal;
        }
        /// <summary>
        /// HwMixingIsSupported can be queried first, but this method does not consult it. Enabling
        /// on a player without support is therefore left to ocx to report.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes HwMixingEnable(short nPlayer, AMP3DJLib.enumBoolean bEnable)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("HwMixingEnable", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          AMP3DJLib.enumErrorCodes retVal = (AMP3DJLib.enumErrorCodes)ocx.HwMixingEnable(nPlayer, bEnable);
          return retVal;
        }
        /// <summary>
        /// Returns a bool cast from ocx with no error code.
        /// </summary>
        public virtual bool HwMixingIsSupported(short nPlayer)
        {
          if (ocx == null) 
          {
            throw new AxHost.InvalidActiveXStateException("HwMixingIsSupported", AxHost.ActiveXInvokeKind.MethodInvoke);
          }
          bool retVal = (bool)ocx.HwMixingIsSupported(nPlayer);
          return retVal;
        }
    };
}
