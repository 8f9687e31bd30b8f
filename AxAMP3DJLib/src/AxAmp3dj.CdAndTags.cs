/*
 * Exposes the hosted ActiveX control's CD drive queries, tag and format reads, playback, effect,
 * mixer and engine-setup calls as public virtual methods on the AxHost wrapper. Each method
 * follows one pattern. It reads the shared ocx reference and throws
 * AxHost.InvalidActiveXStateException, naming itself with kind MethodInvoke, when ocx is null.
 * Otherwise it forwards its arguments in order to the same-named member of ocx and returns that
 * result. Nothing is cached, validated or translated here, and status comes back as
 * AMP3DJLib.enumErrorCodes values rather than exceptions, so callers must inspect each returned
 * code themselves.
 */
using System.Windows.Forms;

namespace AxAMP3DJLib
{
	#region Control class
	public partial class AxAmp3dj:AxHost
	{
        /// <summary>
        /// Every CD method in this file takes the same short nCdDriveIndex, so a caller enumerating
        /// drives passes one value to this, GetCdDriveLetter, GetCdStatus, GetCdNumTracks and the
        /// track queries. Being virtual, a derived class can intercept the call before it reaches
        /// ocx.
        /// </summary>
        public virtual string GetCdDriveDesc(
			short nCdDriveIndex
			)
		{
     			// The check runs before ocx is dereferenced, so a call made while ocx is null
     			// fails with InvalidActiveXStateException carrying "GetCdDriveDesc" instead of a
     			// NullReferenceException. Every method below repeats it with its own name, which
     			// is how the exception text identifies the failing call.
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetCdDriveDesc", AxHost.ActiveXInvokeKind.MethodInvoke);

			string _ret_val = ocx.GetCdDriveDesc( 
				nCdDriveIndex
				);
			// The string is returned exactly as ocx produced it; no null-to-empty conversion or
			// trimming happens in this wrapper.
			return _ret_val;
		}
		public virtual string GetCdDriveLetter(
			short nCdDriveIndex
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetCdDriveLetter", AxHost.ActiveXInvokeKind.MethodInvoke);

			string _ret_val = ocx.GetCdDriveLetter( 
				nCdDriveIndex
				);
			return _ret_val;
		}
		/// <summary>
		/// nPlayer comes first and nCdDriveIndex second. Both are short, so swapping them still
		/// compiles and the wrong values are forwarded without complaint.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes PlayListLoadFromCd(
			short nPlayer, 
			short nCdDriveIndex
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("PlayListLoadFromCd", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.PlayListLoadFromCd( 
				nPlayer, 
				nCdDriveIndex
				);
			return _ret_val;
		}
		/// <summary>
		/// Three short parameters in the order player, drive, track; any transposition compiles
		/// silently, and none of them is range-checked before the call.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes LoadTrackFromCd(
			short nPlayer, 
			short nCdDriveIndex, 
			short nTrack
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("LoadTrackFromCd", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.LoadTrackFromCd( 
				nPlayer, 
				nCdDriveIndex, 
				nTrack
				);
			return _ret_val;
		}
		/// <summary>
		/// nAction is typed as enumCdActions, but an integer cast to that enum also compiles, and
		/// it is forwarded unchecked because no Enum.IsDefined test is made here.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes PerformActionOnCd(
			short nCdDriveIndex, 
			AMP3DJLib.enumCdActions nAction
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("PerformActionOnCd", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.PerformActionOnCd( 
				nCdDriveIndex, 
				nAction
				);
			return _ret_val;
		}
		/// <summary>
		/// The result is an enumCdStates value, not an error code, so this wrapper offers no
		/// separate status telling a failed query apart from a reported state.
		/// </summary>
		public virtual AMP3DJLib.enumCdStates GetCdStatus(
			short nCdDriveIndex
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetCdStatus", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumCdStates _ret_val = ocx.GetCdStatus( 
				nCdDriveIndex
				);
			return _ret_val;
		}
		/// <summary>
		/// nIdentType selects which identification string ocx returns; the string is passed back
		/// unchanged.
		/// </summary>
		public virtual string GetCdIdentification(
			short nCdDriveIndex, 
			AMP3DJLib.enumCdIdCodes nIdentType
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetCdIdentification", AxHost.ActiveXInvokeKind.MethodInvoke);

			string _ret_val = ocx.GetCdIdentification( 
				nCdDriveIndex, 
				nIdentType
				);
			return _ret_val;
		}
		/// <summary>
		/// Returns a short count straight from ocx. A caller can use it as the upper bound when
		/// looping over GetCdTrackDuration or GetCdTrackPathname for the same drive index.
		/// </summary>
		public virtual short GetCdNumTracks(
			short nCdDriveIndex
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetCdNumTracks", AxHost.ActiveXInvokeKind.MethodInvoke);

			short _ret_val = ocx.GetCdNumTracks( 
				nCdDriveIndex
				);
			return _ret_val;
		}
		/// <summary>
		/// Duration comes back as an int from ocx with no unit conversion applied here.
		/// </summary>
		public virtual int GetCdTrackDuration(
			short nCdDriveIndex, 
			short nTrack
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetCdTrackDuration", AxHost.ActiveXInvokeKind.MethodInvoke);

			int _ret_val = ocx.GetCdTrackDuration( 
				nCdDriveIndex, 
				nTrack
				);
			return _ret_val;
		}
		public virtual string GetCdTrackPathname(
			short nCdDriveIndex, 
			short nTrack
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetCdTrackPathname", AxHost.ActiveXInvokeKind.MethodInvoke);

			string _ret_val = ocx.GetCdTrackPathname( 
				nCdDriveIndex, 
				nTrack
				);
			return _ret_val;
		}
		/// <summary>
		/// Returns the status code rather than throwing, so a failure to close is only visible by
		/// inspecting the returned enumErrorCodes value.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes CloseSound(
			short nPlayer
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("CloseSound", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.CloseSound( 
				nPlayer
				);
			return _ret_val;
		}
		public virtual AMP3DJLib.enumErrorCodes ReadSoundInfo(
			short nPlayer
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("ReadSoundInfo", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.ReadSoundInfo( 
				nPlayer
				);
			return _ret_val;
		}
		/// <summary>
		/// Returns short rather than bool, unlike IsWmaAvailable and IsEAXAvailable, so the result
		/// is compared numerically by the caller.
		/// </summary>
		public virtual short IsTagAvailable(
			short nPlayer, 
			AMP3DJLib.enumTagTypes nTagType
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("IsTagAvailable", AxHost.ActiveXInvokeKind.MethodInvoke);

			short _ret_val = ocx.IsTagAvailable( 
				nPlayer, 
				nTagType
				);
			return _ret_val;
		}
		/// <summary>
		/// nStringIndex is forwarded without bounds checking; whatever ocx returns for an
		/// out-of-range index reaches the caller unchanged.
		/// </summary>
		public virtual string GetTagString(
			short nPlayer, 
			AMP3DJLib.enumTagTypes nTagType, 
			short nStringIndex
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetTagString", AxHost.ActiveXInvokeKind.MethodInvoke);

			string _ret_val = ocx.GetTagString( 
				nPlayer, 
				nTagType, 
				nStringIndex
				);
			return _ret_val;
		}
		/// <summary>
		/// Returns the size as an int. A caller can size the buffer it later hands to
		/// GetMp3Tag2Data from this value, but nothing in this wrapper ties the two calls together.
		/// </summary>
		public virtual int GetMp3Tag2Size(
			short nPlayer
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetMp3Tag2Size", AxHost.ActiveXInvokeKind.MethodInvoke);

			int _ret_val = ocx.GetMp3Tag2Size( 
				nPlayer
				);
			return _ret_val;
		}
		/// <summary>
		/// pBuffer is passed as object and nBufferLen separately. This wrapper neither allocates
		/// the buffer nor compares nBufferLen with its real size, so keeping them consistent is the
		/// caller's job.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes GetMp3Tag2Data(
			short nPlayer, 
			object pBuffer, 
			int nBufferLen
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetMp3Tag2Data", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.GetMp3Tag2Data( 
				nPlayer, 
				pBuffer, 
				nBufferLen
				);
			return _ret_val;
		}
		public virtual AMP3DJLib.enumFileTypes GetFileType(
			short nPlayer
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetFileType", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumFileTypes _ret_val = ocx.GetFileType( 
				nPlayer
				);
			return _ret_val;
		}
		public virtual short GetChannels(
			short nPlayer
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetChannels", AxHost.ActiveXInvokeKind.MethodInvoke);

			short _ret_val = ocx.GetChannels( 
				nPlayer
				);
			return _ret_val;
		}
		public virtual int GetFrequency(
			short nPlayer
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetFrequency", AxHost.ActiveXInvokeKind.MethodInvoke);

			int _ret_val = ocx.GetFrequency( 
				nPlayer
				);
			return _ret_val;
		}
		/// <summary>
		/// Same buffer rule as GetMp3Tag2Data: the object and its length travel independently, and
		/// no length check or copy happens here before ocx receives them.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes LoadSoundFromMemory(
			short nPlayer, 
			object pBuffer, 
			int nBufferLen
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("LoadSoundFromMemory", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.LoadSoundFromMemory( 
				nPlayer, 
				pBuffer, 
				nBufferLen
				);
			return _ret_val;
		}
		/// <summary>
		/// Takes no player index, so the answer does not depend on any player slot passed from this
		/// side.
		/// </summary>
		public virtual bool IsWmaAvailable()
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("IsWmaAvailable", AxHost.ActiveXInvokeKind.MethodInvoke);

			bool _ret_val = ocx.IsWmaAvailable();
			return _ret_val;
		}
		public virtual short GetPlayerVolume(
			short nPlayer
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetPlayerVolume", AxHost.ActiveXInvokeKind.MethodInvoke);

			short _ret_val = ocx.GetPlayerVolume( 
				nPlayer
				);
			return _ret_val;
		}
		/// <summary>
		/// The result is explicitly cast to float before returning, so callers always receive a
		/// float whatever numeric type the interface member declares.
		/// </summary>
		public virtual float GetPlayerVolumeEx(
			short nPlayer, 
			AMP3DJLib.enumVolumeScales nScaleType
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetPlayerVolumeEx", AxHost.ActiveXInvokeKind.MethodInvoke);

			float _ret_val = (float)ocx.GetPlayerVolumeEx( 
				nPlayer, 
				nScaleType
				);
			return _ret_val;
		}
		/// <summary>
		/// Seven arguments are forwarded positionally. hWndParent is a 32-bit int, so a caller
		/// holding an IntPtr converts it before calling, and the four output shorts must be given
		/// in order 0 to 3. The result is a short, not enumErrorCodes.
		/// </summary>
		public virtual short InitDJSystemEx(
			short nTotalPlayers, 
			int hWndParent, 
			short nOutput0, 
			short nOutput1, 
			short nOutput2, 
			short nOutput3, 
			short nBufferLength
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("InitDJSystemEx", AxHost.ActiveXInvokeKind.MethodInvoke);

			short _ret_val = ocx.InitDJSystemEx( 
				nTotalPlayers, 
				hWndParent, 
				nOutput0, 
				nOutput1, 
				nOutput2, 
				nOutput3, 
				nBufferLength
				);
			return _ret_val;
		}
		public virtual short CheckVersion()
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("CheckVersion", AxHost.ActiveXInvokeKind.MethodInvoke);

			short _ret_val = ocx.CheckVersion();
			return _ret_val;
		}
		/// <summary>
		/// nIndex here addresses an output device, a different numbering from the nPlayer argument
		/// used by the per-player methods.
		/// </summary>
		public virtual short GetOutputDeviceLatency(
			short nIndex
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetOutputDeviceLatency", AxHost.ActiveXInvokeKind.MethodInvoke);

			short _ret_val = ocx.GetOutputDeviceLatency( 
				nIndex
				);
			return _ret_val;
		}
		public virtual short GetOutputDeviceMinBufferLength(
			short nIndex
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetOutputDeviceMinBufferLength", AxHost.ActiveXInvokeKind.MethodInvoke);

			short _ret_val = ocx.GetOutputDeviceMinBufferLength( 
				nIndex
				);
			return _ret_val;
		}
		/// <summary>
		/// Takes enumBoolean rather than bool and no player index, unlike most setters in this
		/// file.
		/// </summary>
		public virtual void SetRewindOnEOF(
			AMP3DJLib.enumBoolean bRewind
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("SetRewindOnEOF", AxHost.ActiveXInvokeKind.MethodInvoke);

			ocx.SetRewindOnEOF( 
				bRewind
				);
		}
		/// <summary>
		/// Returns a plain bool, while SetDirectXEffect takes enumBoolean, so a caller mirroring
		/// one into the other must convert between the two types.
		/// </summary>
		public virtual bool GetDirectXEffect(
			short nPlayer, 
			AMP3DJLib.enumDirectXEffects nEffect
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetDirectXEffect", AxHost.ActiveXInvokeKind.MethodInvoke);

			bool _ret_val = ocx.GetDirectXEffect( 
				nPlayer, 
				nEffect
				);
			return _ret_val;
		}
		public virtual AMP3DJLib.enumErrorCodes SetDirectXEffect(
			short nPlayer, 
			AMP3DJLib.enumDirectXEffects nEffect, 
			AMP3DJLib.enumBoolean bSet
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("SetDirectXEffect", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.SetDirectXEffect( 
				nPlayer, 
				nEffect, 
				bSet
				);
			return _ret_val;
		}
		/// <summary>
		/// pParamData is an int passed by value, so this wrapper hands nothing back through it;
		/// only the status code is returned.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes GetDirectXEffectParams(
			short nPlayer, 
			AMP3DJLib.enumDirectXEffects nEffect, 
			int pParamData
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetDirectXEffectParams", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.GetDirectXEffectParams( 
				nPlayer, 
				nEffect, 
				pParamData
				);
			return _ret_val;
		}
		/// <summary>
		/// Same int-by-value pParamData as the getter; it is forwarded untouched alongside nPlayer
		/// and nEffect.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes SetDirectXEffectParams(
			short nPlayer, 
			AMP3DJLib.enumDirectXEffects nEffect, 
			int pParamData
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("SetDirectXEffectParams", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.SetDirectXEffectParams( 
				nPlayer, 
				nEffect, 
				pParamData
				);
			return _ret_val;
		}

		/// <summary>
		/// Void, like SetRewindOnEOF, ResetControl and ResetEngine, so no status comes back and a
		/// failure inside ocx is not reported by this wrapper.
		/// </summary>
		public virtual void EnableCdMonitor(
			AMP3DJLib.enumBoolean bEnable
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("EnableCdMonitor", AxHost.ActiveXInvokeKind.MethodInvoke);

			ocx.EnableCdMonitor( 
				bEnable
				);
		}
		/// <summary>
		/// Takes the same first six arguments as InitDJSystemEx but no nBufferLength, and returns
		/// void, so unlike InitDJSystemEx it gives the caller no result value.
		/// </summary>
		public virtual void ResetControl(
			short nTotalPlayers, 
			int hWndParent, 
			short nOutput0, 
			short nOutput1, 
			short nOutput2, 
			short nOutput3
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("ResetControl", AxHost.ActiveXInvokeKind.MethodInvoke);

			ocx.ResetControl( 
				nTotalPlayers, 
				hWndParent, 
				nOutput0, 
				nOutput1, 
				nOutput2, 
				nOutput3
				);
		}
		public virtual void ResetEngine()
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("ResetEngine", AxHost.ActiveXInvokeKind.MethodInvoke);

			ocx.ResetEngine();
		}
		/// <summary>
		/// strFilename is forwarded unchanged; no path normalization, existence check or null test
		/// is done here.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes LoadSoundSync(
			short nPlayer, 
			string strFilename
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("LoadSoundSync", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.LoadSoundSync( 
				nPlayer, 
				strFilename
				);
			return _ret_val;
		}
		/// <summary>
		/// Both strings are passed to ocx unchanged and neither is checked for null or empty in
		/// this wrapper.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes LoadEncryptedSound(
			short nPlayer, 
			string strFilename, 
			string strDecryptionKey
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("LoadEncryptedSound", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.LoadEncryptedSound( 
				nPlayer, 
				strFilename, 
				strDecryptionKey
				);
			return _ret_val;
		}
		/// <summary>
		/// Applies to no particular player, whereas RequestSoundSilenceDetection below takes
		/// nPlayer plus the same two int thresholds and returns a status.
		/// </summary>
		public virtual void SetAutomaticSilenceDetection(
			AMP3DJLib.enumBoolean bAutomatic, 
			int nThresholdInitial, 
			int nThresholdFinal
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("SetAutomaticSilenceDetection", AxHost.ActiveXInvokeKind.MethodInvoke);

			ocx.SetAutomaticSilenceDetection( 
				bAutomatic, 
				nThresholdInitial, 
				nThresholdFinal
				);
		}
		public virtual AMP3DJLib.enumErrorCodes RequestSoundSilenceDetection(
			short nPlayer, 
			int nThresholdInitial, 
			int nThresholdFinal
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("RequestSoundSilenceDetection", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.RequestSoundSilenceDetection( 
				nPlayer, 
				nThresholdInitial, 
				nThresholdFinal
				);
			return _ret_val;
		}
		public virtual AMP3DJLib.enumErrorCodes PlaySoundLoop(
			short nPlayer
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("PlaySoundLoop", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.PlaySoundLoop( 
				nPlayer
				);
			return _ret_val;
		}
		/// <summary>
		/// nFromPosition and nToPosition are not compared here, so a reversed range, for example
		/// 5000 then 1000, reaches ocx exactly as given.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes PlaySoundRange(
			short nPlayer, 
			int nFromPosition, 
			int nToPosition
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("PlaySoundRange", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.PlaySoundRange( 
				nPlayer, 
				nFromPosition, 
				nToPosition
				);
			return _ret_val;
		}
		/// <summary>
		/// nLoopCount is forwarded without any check, so zero or negative counts are left for ocx
		/// to interpret.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes PlaySoundRangeLoop(
			short nPlayer, 
			int nFromPosition, 
			int nToPosition, 
			int nLoopCount
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("PlaySoundRangeLoop", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.PlaySoundRangeLoop( 
				nPlayer, 
				nFromPosition, 
				nToPosition, 
				nLoopCount
				);
			return _ret_val;
		}
		/// <summary>
		/// The two int lengths for play and stop are forwarded as separate values; neither is
		/// clamped here.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes SetSmoothingTimeLength(
			short nPlayer, 
			int nTimeLengthOnPlay, 
			int nTimeLengthOnStop
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("SetSmoothingTimeLength", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.SetSmoothingTimeLength( 
				nPlayer, 
				nTimeLengthOnPlay, 
				nTimeLengthOnStop
				);
			return _ret_val;
		}
		/// <summary>
		/// wavFormat and pBuffer travel as object with nBufferLen separate. bRoundBuffer is a
		/// short, not enumBoolean like the other flags in this file, so it is passed as a number.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes CreateSoundFromPCMBuffer(
			short nPlayer, 
			object wavFormat, 
			object pBuffer, 
			int nBufferLen, 
			short bRoundBuffer
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("CreateSoundFromPCMBuffer", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.CreateSoundFromPCMBuffer( 
				nPlayer, 
				wavFormat, 
				pBuffer, 
				nBufferLen, 
				bRoundBuffer
				);
			return _ret_val;
		}
		public virtual AMP3DJLib.enumErrorCodes SetTotalPCMSize(
			short nPlayer, 
			int nTotalSize
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("SetTotalPCMSize", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.SetTotalPCMSize( 
				nPlayer, 
				nTotalSize
				);
			return _ret_val;
		}
		/// <summary>
		/// strURL is forwarded unchanged; no URI parsing or validation happens in this wrapper.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes LoadInternetStream(
			short nPlayer, 
			string strURL
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("LoadInternetStream", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.LoadInternetStream( 
				nPlayer, 
				strURL
				);
			return _ret_val;
		}
		/// <summary>
		/// bFast is an enumBoolean flag; strFilename is passed as given, as in LoadSoundSync.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes LoadSoundForEAX(
			short nPlayer, 
			string strFilename, 
			AMP3DJLib.enumBoolean bFast
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("LoadSoundForEAX", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.LoadSoundForEAX( 
				nPlayer, 
				strFilename, 
				bFast
				);
			return _ret_val;
		}
		public virtual bool IsEAXAvailable(
			short nPlayer
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("IsEAXAvailable", AxHost.ActiveXInvokeKind.MethodInvoke);

			bool _ret_val = ocx.IsEAXAvailable( 
				nPlayer
				);
			return _ret_val;
		}
		public virtual bool IsEAXAvailableOnOutputDevice(
			short nIndex
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("IsEAXAvailableOnOutputDevice", AxHost.ActiveXInvokeKind.MethodInvoke);

			bool _ret_val = ocx.IsEAXAvailableOnOutputDevice( 
				nIndex
				);
			return _ret_val;
		}
		/// <summary>
		/// All four ref arguments must be definitely assigned before the call, as C# requires for
		/// ref. After it returns they hold whatever ocx wrote, even when the status code reports a
		/// failure.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes GetEAXEffect(
			short nIndex, 
			ref AMP3DJLib.enumEaxEffects nEffect, 
			ref float fReverbVolume, 
			ref float fReverbDecayTime, 
			ref float fReverbDecayHFRatio
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetEAXEffect", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.GetEAXEffect( 
				nIndex, 
				ref nEffect, 
				ref fReverbVolume, 
				ref fReverbDecayTime, 
				ref fReverbDecayHFRatio
				);
			return _ret_val;
		}
		/// <summary>
		/// Takes nIndex, matching GetEAXEffect, whereas the wet/dry mix methods take nPlayer, so
		/// the two groups are addressed by different numbers.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes SetEAXEffect(
			short nIndex, 
			AMP3DJLib.enumEaxEffects nEffect, 
			float fReverbVolume, 
			float fReverbDecayTime, 
			float fReverbDecayHFRatio
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("SetEAXEffect", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.SetEAXEffect( 
				nIndex, 
				nEffect, 
				fReverbVolume, 
				fReverbDecayTime, 
				fReverbDecayHFRatio
				);
			return _ret_val;
		}
		public virtual AMP3DJLib.enumErrorCodes SetEAXEffectPresets(
			short nIndex, 
			AMP3DJLib.enumEaxEffects nEffect
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("SetEAXEffectPresets", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.SetEAXEffectPresets( 
				nIndex, 
				nEffect
				);
			return _ret_val;
		}
		/// <summary>
		/// fWetDryMixRatio is passed by ref and updated by ocx; read it only after checking the
		/// returned status.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes GetEAXEffectWetDryMix(
			short nPlayer, 
			ref float fWetDryMixRatio
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetEAXEffectWetDryMix", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.GetEAXEffectWetDryMix( 
				nPlayer, 
				ref fWetDryMixRatio
				);
			return _ret_val;
		}
		public virtual AMP3DJLib.enumErrorCodes SetEAXEffectWetDryMix(
			short nPlayer, 
			float fWetDryMixRatio
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("SetEAXEffectWetDryMix", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.SetEAXEffectWetDryMix( 
				nPlayer, 
				fWetDryMixRatio
				);
			return _ret_val;
		}
		/// <summary>
		/// Same ref pattern as GetEAXEffectWetDryMix: the caller's float is overwritten with the
		/// value ocx reports.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes GetForwardRewindGranularity(
			short nPlayer, 
			ref float fGranularity
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetForwardRewindGranularity", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.GetForwardRewindGranularity( 
				nPlayer, 
				ref fGranularity
				);
			return _ret_val;
		}
		public virtual AMP3DJLib.enumErrorCodes SetForwardRewindGranularity(
			short nPlayer, 
			float fGranularity
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("SetForwardRewindGranularity", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.SetForwardRewindGranularity( 
				nPlayer, 
				fGranularity
				);
			return _ret_val;
		}
		/// <summary>
		/// Returns a short device number that can be passed as nIndex to the output-device methods
		/// such as GetOutputSpeakersCount.
		/// </summary>
		public virtual short GetPlayerOutputDevice(
			short nPlayer
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetPlayerOutputDevice", AxHost.ActiveXInvokeKind.MethodInvoke);

			short _ret_val = ocx.GetPlayerOutputDevice( 
				nPlayer
				);
			return _ret_val;
		}
		public virtual short GetOutputSpeakersCount(
			short nIndex
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetOutputSpeakersCount", AxHost.ActiveXInvokeKind.MethodInvoke);

			short _ret_val = ocx.GetOutputSpeakersCount( 
				nIndex
				);
			return _ret_val;
		}
		public virtual short GetMixerMasterVolume(
			short nIndex
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetMixerMasterVolume", AxHost.ActiveXInvokeKind.MethodInvoke);

			short _ret_val = ocx.GetMixerMasterVolume( 
				nIndex
				);
			return _ret_val;
		}
		/// <summary>
		/// nValue is forwarded without range checking; any limits are enforced only inside ocx.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes SetMixerWaveVolume(
			short nIndex, 
			short nValue
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("SetMixerWaveVolume", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.SetMixerWaveVolume( 
				nIndex, 
				nValue
				);
			return _ret_val;
		}
		public virtual short GetMixerWaveVolume(
			short nIndex
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetMixerWaveVolume", AxHost.ActiveXInvokeKind.MethodInvoke);

			short _ret_val = ocx.GetMixerWaveVolume( 
				nIndex
				);
			return _ret_val;
		}
		/// <summary>
		/// bFromBegin is an enumBoolean choosing how playback of the list starts; the outcome is
		/// reported only through the returned code.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes PlayListExecute(
			short nPlayer, 
			AMP3DJLib.enumBoolean bFromBegin
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("PlayListExecute", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.PlayListExecute( 
				nPlayer, 
				bFromBegin
				);
			return _ret_val;
		}
		/// <summary>
		/// Returns the raw int position, while GetCurrentPosString returns a formatted string whose
		/// layout follows the two enumBoolean flags.
		/// </summary>
		public virtual int GetCurrentPos(
			short nPlayer
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetCurrentPos", AxHost.ActiveXInvokeKind.MethodInvoke);

			int _ret_val = ocx.GetCurrentPos( 
				nPlayer
				);
			return _ret_val;
		}
		public virtual string GetCurrentPosString(
			short nPlayer, 
			AMP3DJLib.enumBoolean bShowHour, 
			AMP3DJLib.enumBoolean bShowMs
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("GetCurrentPosString", AxHost.ActiveXInvokeKind.MethodInvoke);

			string _ret_val = ocx.GetCurrentPosString( 
				nPlayer, 
				bShowHour, 
				bShowMs
				);
			return _ret_val;
		}
		/// <summary>
		/// Stop, pause and resume each return a status code. This wrapper keeps no playback state,
		/// so calling them out of order is handled only inside ocx.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes StopSound(
			short nPlayer
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("StopSound", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.StopSound( 
				nPlayer
				);
			return _ret_val;
		}
		public virtual AMP3DJLib.enumErrorCodes PauseSound(
			short nPlayer
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("PauseSound", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.PauseSound( 
				nPlayer
				);
			return _ret_val;
		}
		public virtual AMP3DJLib.enumErrorCodes ResumeSound(
			short nPlayer
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("ResumeSound", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.ResumeSound( 
				nPlayer
				);
			return _ret_val;
		}
		/// <summary>
		/// nOffset is an int forwarded as given; no clamping to the sound's length is done here.
		/// </summary>
		public virtual AMP3DJLib.enumErrorCodes SeekSound(
			short nPlayer, 
			int nOffset
			)
		{
     			if (ocx == null)
			throw new AxHost.InvalidActiveXStateException("SeekSound", AxHost.ActiveXInvokeKind.MethodInvoke);

			AMP3DJLib.enumErrorCodes _ret_val = ocx.SeekSound( 
				nPlayer, 
				nOffset
				);
			return _ret_val;
		}
	}
	#endregion
}
