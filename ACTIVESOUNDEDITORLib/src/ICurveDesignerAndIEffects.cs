#pragma warning disable CS1591

namespace ACTIVESOUNDEDITORLib
{

	
	/// <summary>
	/// Interface ICurveDesigner
	/// </summary>
	[System.Runtime.InteropServices.TypeLibType(4096)]
	[System.Runtime.InteropServices.Guid("9B0D31D8-C99C-440E-9249-A0F1B37A9A4F")]
	[System.Runtime.InteropServices.InterfaceType(2)]
	[System.Runtime.InteropServices.ComImport()]
	public interface ICurveDesigner
	{
		/// <summary>
		/// Create is the only ICurveDesigner member that returns a plain int rather than
		/// enumErrorCodes, and each of the other eleven members takes an nDesignerUniqueId.
		/// hWndParent carries the stdole.OLE_HANDLE alias, so a window handle crosses as a 32-bit
		/// integer. The four placement ints are passed through exactly as given.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		int Create([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndParent, int nLeft, int nTop, int nWidth, int nHeight);

		/// <summary>
		/// Move takes the same four placement values as Create, plus the id that selects which
		/// designer to act on. Status comes back in the return value rather than through an
		/// exception, so callers have to test it.
		/// </summary>
		[System.Runtime.InteropServices.DispId(2)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes Move(int nDesignerUniqueId, int nLeft, int nTop, int nWidth, int nHeight);

		/// <summary>
		/// bShow is the library's enumBoolean, not System.Boolean, so it travels as that enum's
		/// integer value; a C# bool can't be passed here without mapping it to the enum first.
		/// </summary>
		[System.Runtime.InteropServices.DispId(3)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes Show(int nDesignerUniqueId, ACTIVESOUNDEDITORLib.enumBoolean bShow);

		/// <summary>
		/// The interface holds no state of its own, so keeping track of which designer ids are
		/// still live after Destroy is left to the caller.
		/// </summary>
		[System.Runtime.InteropServices.DispId(4)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes Destroy(int nDesignerUniqueId);

		/// <summary>
		/// Refresh, like Destroy, needs nothing beyond the designer id.
		/// </summary>
		[System.Runtime.InteropServices.DispId(5)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes Refresh(int nDesignerUniqueId);

		/// <summary>
		/// pParamData is a by-value int, not ref or out, so the interop layer copies nothing back.
		/// Anything returned has to travel through whatever the integer refers to, and the caller
		/// prepares that.
		/// </summary>
		[System.Runtime.InteropServices.DispId(6)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes GetGraphicalSettings(int nDesignerUniqueId, 
                                                                 int pParamData);

		/// <summary>
		/// Same signature shape as GetGraphicalSettings: pParamData is handed over as a raw
		/// integer, and nothing it refers to is marshaled by this declaration.
		/// </summary>
		[System.Runtime.InteropServices.DispId(7)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes SetGraphicalSettings(int nDesignerUniqueId, 
                                                                 int pParamData);

		/// <summary>
		/// strPathname is marshaled as a BSTR. The interop layer builds a BSTR copy of the managed
		/// string for the duration of the call, and a null string crosses as a null BSTR.
		/// </summary>
		[System.Runtime.InteropServices.DispId(8)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes SetBackPictureFromFile(int nDesignerUniqueId, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, ACTIVESOUNDEDITORLib.enumBitmapModes nMode);

		/// <summary>
		/// Differs from SetBackPictureFromFile only in the image source: a bitmap handle passed as
		/// an OLE_HANDLE-aliased 32-bit integer instead of a path. Both take the same
		/// enumBitmapModes argument.
		/// </summary>
		[System.Runtime.InteropServices.DispId(9)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes SetBackPictureFromHandle(int nDesignerUniqueId, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hBitmap, ACTIVESOUNDEDITORLib.enumBitmapModes nMode);

		/// <summary>
		/// enumVolumeCurves is also the curve type that IEffects.VolumeAutomationPointAddNew
		/// accepts together with a designer id, which links the two interfaces.
		/// </summary>
		[System.Runtime.InteropServices.DispId(10)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes DisplayCurveType(int nDesignerUniqueId, ACTIVESOUNDEDITORLib.enumVolumeCurves nCurveType);

		/// <summary>
		/// The four ref short arguments are in/out. The caller's current values go in, and whatever
		/// the component writes lands back in the caller's variables, so they must be assignable
		/// locals or fields. The returned enumErrorCodes reports whether that happened.
		/// </summary>
		[System.Runtime.InteropServices.DispId(11)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes GetPoints(int nDesignerUniqueId, ref short nLeftX, ref short nLeftY, ref short nRightX, ref short nRightY);

		/// <summary>
		/// Takes the same four coordinates as GetPoints, but by value and as 16-bit shorts. An int
		/// such as 40000 must be cast by the caller, and in an unchecked context that wraps to
		/// 40000 − 65536 = −25536 before it is sent.
		/// </summary>
		[System.Runtime.InteropServices.DispId(12)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes SetPoints(int nDesignerUniqueId, short nLeftX, short nLeftY, short nRightX, short nRightY);
	}

	/// <summary>
	/// Interface IEffects
	/// </summary>
	[System.Runtime.InteropServices.TypeLibType(4096)]
	[System.Runtime.InteropServices.Guid("EC14DED5-3B8C-4266-B6D6-1B9001E1DC40")]
	[System.Runtime.InteropServices.InterfaceType(2)]
	[System.Runtime.InteropServices.ComImport()]
	public interface IEffects
	{
		/// <summary>
		/// Positions are ints bounding the range to process, nAffectedChannel picks channels
		/// through enumChannels, and nScaleType is sent alongside fVolume, so the same float can
		/// mean different levels depending on that enum.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes VolumeFlatApply(int nStartPosition, int nEndPosition, ACTIVESOUNDEDITORLib.enumChannels nAffectedChannel, float fVolume, ACTIVESOUNDEDITORLib.enumVolumeScales nScaleType);

		/// <summary>
		/// A single nScaleType covers both fInitialVolume and fFinalVolume, so the two ends of the
		/// slide can't be expressed on different scales in one call.
		/// </summary>
		[System.Runtime.InteropServices.DispId(2)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes VolumeSlidingApply(int nStartPosition, int nEndPosition, ACTIVESOUNDEDITORLib.enumChannels nAffectedChannel, float fInitialVolume, float fFinalVolume, ACTIVESOUNDEDITORLib.enumVolumeScales nScaleType);

		/// <summary>
		/// Unlike the Flat and Sliding variants, this carries no level values; the
		/// VolumeAutomation* members in this interface are where point positions and levels are
		/// supplied.
		/// </summary>
		[System.Runtime.InteropServices.DispId(3)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationApply(int nStartPosition, int nEndPosition, ACTIVESOUNDEDITORLib.enumChannels nAffectedChannel);
		
		/// <summary>
		/// Takes no arguments, so it can only act on automation state held inside the component.
		/// </summary>
		[System.Runtime.InteropServices.DispId(4)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationReset();

		/// <summary>
		/// Load and the Save below take a path as a BSTR and report through enumErrorCodes.
		/// </summary>
		[System.Runtime.InteropServices.DispId(5)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationLoad([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

		[System.Runtime.InteropServices.DispId(6)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationSave([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

		/// <summary>
		/// Returns the count itself as an int rather than a status code, so its signature has no
		/// separate error channel.
		/// </summary>
		[System.Runtime.InteropServices.DispId(7)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		int VolumeAutomationPointGetCount();

		/// <summary>
		/// TypeLibFunc(64) is FUNCFLAG_FHIDDEN: the member is hidden from type library browsers but
		/// still callable through DispId 8. Its position argument is a float named as a percentage,
		/// and each call carries its own nScaleType.
		/// </summary>
		[System.Runtime.InteropServices.DispId(8)]
		[System.Runtime.InteropServices.TypeLibFunc(64)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationPointAdd(float fPositionPerc, float fVolumeLevel, ACTIVESOUNDEDITORLib.enumVolumeScales nScaleType);

		/// <summary>
		/// Points are addressed by an int index here, while VolumeAutomationPointGetCount gives the
		/// number of points.
		/// </summary>
		[System.Runtime.InteropServices.DispId(9)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationPointRemove(int nIndexVolumePoint);

		/// <summary>
		/// Hidden like VolumeAutomationPointAdd. Position and level are ref floats written back to
		/// the caller, while nScaleType goes in by value, so only those two values return.
		/// </summary>
		[System.Runtime.InteropServices.DispId(10)]
		[System.Runtime.InteropServices.TypeLibFunc(64)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationPointGetParams(int nIndexVolumePoint, ref float fPositionPerc, ref float fVolumeLevel, ACTIVESOUNDEDITORLib.enumVolumeScales nScaleType);

		/// <summary>
		/// Hidden setter matching VolumeAutomationPointGetParams: the same index, the two floats by
		/// value, and a per-call nScaleType.
		/// </summary>
		[System.Runtime.InteropServices.DispId(11)]
		[System.Runtime.InteropServices.TypeLibFunc(64)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationPointSetParams(int nIndexVolumePoint, float fPositionPerc, float fVolumeLevel, ACTIVESOUNDEDITORLib.enumVolumeScales nScaleType);

		/// <summary>
		/// enumDirectXEffects selects the effect, and pParamData crosses as a raw integer, as in
		/// the designer settings members, with no marshaling of what it refers to.
		/// </summary>
		[System.Runtime.InteropServices.DispId(12)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes DirectXApply(int nStartPosition, int nEndPosition, ACTIVESOUNDEDITORLib.enumDirectXEffects nEffect, int pParamData);

		/// <summary>
		/// Carries no band settings of its own; the EqualizerBand* and EqualizerLoad* members are
		/// the ones here that supply them.
		/// </summary>
		[System.Runtime.InteropServices.DispId(13)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerApply(int nStartPosition, int nEndPosition);

		/// <summary>
		/// Argument-free, like VolumeAutomationReset, so it works only on equalizer state already
		/// inside the component.
		/// </summary>
		[System.Runtime.InteropServices.DispId(14)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerReset();

		/// <summary>
		/// Paired with EqualizerSave below; both pass a BSTR path and return enumErrorCodes.
		/// </summary>
		[System.Runtime.InteropServices.DispId(15)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerLoad([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

		[System.Runtime.InteropServices.DispId(16)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerSave([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

		/// <summary>
		/// Like VolumeAutomationPointGetCount, returns the count directly rather than a status.
		/// </summary>
		[System.Runtime.InteropServices.DispId(17)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		int EqualizerBandGetCount();

		/// <summary>
		/// The only band member keyed by an index. Every other band member identifies a band by a
		/// float frequency, so this is how a caller turns a count-based walk into the keys those
		/// members take.
		/// </summary>
		[System.Runtime.InteropServices.DispId(18)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		float EqualizerBandGetFrequency(int nIndex);

		/// <summary>
		/// Adds a band described by three floats: its frequency, which later band calls use as its
		/// key, plus width and gain.
		/// </summary>
		[System.Runtime.InteropServices.DispId(19)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerBandAdd(float fFrequency, float fBandWidth, float fGain);

		/// <summary>
		/// Bands are removed by frequency rather than index, unlike VolumeAutomationPointRemove.
		/// </summary>
		[System.Runtime.InteropServices.DispId(20)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerBandRemove(float fFrequency);

		/// <summary>
		/// Changes gain alone, while EqualizerBandSetParams below sets width and gain together for
		/// the same frequency key.
		/// </summary>
		[System.Runtime.InteropServices.DispId(21)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerBandSetGain(float fFrequency, float fGain);

		/// <summary>
		/// fFrequency is passed by value to select the band; fBandWidth and fGain are ref and
		/// receive the band's values.
		/// </summary>
		[System.Runtime.InteropServices.DispId(22)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerBandGetParams(float fFrequency, ref float fBandWidth, ref float fGain);

		[System.Runtime.InteropServices.DispId(23)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerBandSetParams(float fFrequency, float fBandWidth, float fGain);
		
		/// <summary>
		/// The preset is chosen by enumEqualizerPresets value rather than by file, unlike
		/// EqualizerLoad.
		/// </summary>
		[System.Runtime.InteropServices.DispId(24)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerLoadPresets(ACTIVESOUNDEDITORLib.enumEqualizerPresets nPreset);

		/// <summary>
		/// nIdDsp picks the DSP, and nUserData is an int passed through unchanged alongside the
		/// range.
		/// </summary>
		[System.Runtime.InteropServices.DispId(25)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspApply(int nStartPosition, int nEndPosition, int nIdDsp, int nUserData);

		/// <summary>
		/// Returns an int where most members here return enumErrorCodes, and the other CustomDsp
		/// members take an int nIdDsp.
		/// </summary>
		[System.Runtime.InteropServices.DispId(26)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		int CustomDspExternalLoad([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

		/// <summary>
		/// Takes no path, unlike CustomDspExternalLoad, but likewise returns an int.
		/// </summary>
		[System.Runtime.InteropServices.DispId(27)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		int CustomDspInternalLoad();

		/// <summary>
		/// Takes the same nIdDsp as the other CustomDsp members and reports through enumErrorCodes.
		/// </summary>
		[System.Runtime.InteropServices.DispId(28)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspFree(int nIdDsp);

		/// <summary>
		/// The function to bind is named by a BSTR string, and enumDspExternalFunctions says which
		/// slot it fills.
		/// </summary>
		[System.Runtime.InteropServices.DispId(29)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspExternalSetFunction(int nIdDsp, ACTIVESOUNDEDITORLib.enumDspExternalFunctions nFunctionType, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strFunctionName);

		/// <summary>
		/// pCallback crosses as a plain 32-bit integer. No delegate marshaling happens here, so
		/// producing that value and keeping whatever it refers to valid falls to the caller.
		/// </summary>
		[System.Runtime.InteropServices.DispId(30)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspInternalSetFunction(int nIdDsp, int pCallback);

		/// <summary>
		/// Get and Set parameters both pass pParameters as a raw integer, so the memory it refers
		/// to carries the data in both directions.
		/// </summary>
		[System.Runtime.InteropServices.DispId(31)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspExternalGetParameters(int nIdDsp, int pParameters);

		[System.Runtime.InteropServices.DispId(32)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspExternalSetParameters(int nIdDsp, int pParameters);

		/// <summary>
		/// Combines a DSP id, a window handle aliased as OLE_HANDLE and a BSTR command string, and
		/// returns an int rather than enumErrorCodes.
		/// </summary>
		[System.Runtime.InteropServices.DispId(33)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		int CustomDspExternalSendCommand(int nIdDsp, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndParent, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strCommand);

		/// <summary>
		/// The editor position is two ints relative to hWndParent's coordinates as the component
		/// reads them. bShow uses enumBoolean, as in ICurveDesigner.Show.
		/// </summary>
		[System.Runtime.InteropServices.DispId(34)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspExternalEditorShow(int nIdDsp, ACTIVESOUNDEDITORLib.enumBoolean bShow, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndParent, int leftPos, int topPos);

		/// <summary>
		/// pInfo is another raw integer whose referenced data is not marshaled by this declaration.
		/// </summary>
		[System.Runtime.InteropServices.DispId(35)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspExternalEditorGetInfo(int nIdDsp, int pInfo);

		/// <summary>
		/// Has no nIdDsp parameter, so the setting is not tied to one loaded DSP.
		/// </summary>
		[System.Runtime.InteropServices.DispId(36)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspUseFloatSamples(ACTIVESOUNDEDITORLib.enumBoolean bUseFloatSamples);

		/// <summary>
		/// The VST members and the processing members after them return short rather than
		/// enumErrorCodes, so their results have to be read against their own conventions, not the
		/// enum.
		/// </summary>
		[System.Runtime.InteropServices.DispId(37)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short VstApply(int nStartPosition, int nEndPosition, int nIdVST);

		/// <summary>
		/// Returns an int, and the other Vst members take an int nIdVST.
		/// </summary>
		[System.Runtime.InteropServices.DispId(38)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		int VstLoad([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

		/// <summary>
		/// Returns an int rather than enumErrorCodes.
		/// </summary>
		[System.Runtime.InteropServices.DispId(39)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		int VstFree(int nIdVST);

		/// <summary>
		/// pParamData is a raw integer, as in the other GetInfo members.
		/// </summary>
		[System.Runtime.InteropServices.DispId(40)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short VstGetInfo(int nIdVST, int pParamData);

		/// <summary>
		/// The BSTR result is converted to a managed string, and the interop layer releases the
		/// BSTR afterward, so the caller has nothing to free.
		/// </summary>
		[System.Runtime.InteropServices.DispId(41)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		string VstGetInfoString(int nIdVST, ACTIVESOUNDEDITORLib.enumVstInfo nInfo);

		/// <summary>
		/// Same shape as CustomDspExternalEditorShow but returns short.
		/// </summary>
		[System.Runtime.InteropServices.DispId(42)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short VstEditorShow(int nIdVST, ACTIVESOUNDEDITORLib.enumBoolean bShow, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndParent, int leftPos, int topPos);

		/// <summary>
		/// Takes only a new position, no size, unlike ICurveDesigner.Move.
		/// </summary>
		[System.Runtime.InteropServices.DispId(43)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short VstEditorMove(int nIdVST, int leftPos, int topPos);

		/// <summary>
		/// Editor details come back through the memory that pParamData refers to.
		/// </summary>
		[System.Runtime.InteropServices.DispId(44)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short VstEditorGetInfo(int nIdVST, int pParamData);

		/// <summary>
		/// Counts and program indexes are shorts, which caps what can be addressed at 32767.
		/// </summary>
		[System.Runtime.InteropServices.DispId(45)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short VstProgramsGetCount(int nIdVST);

		/// <summary>
		/// Returns the current program index as a short.
		/// </summary>
		[System.Runtime.InteropServices.DispId(46)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short VstProgramGetCurrent(int nIdVST);

		/// <summary>
		/// nProgramIndex is the same short index used by the program and parameter members below.
		/// </summary>
		[System.Runtime.InteropServices.DispId(47)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short VstProgramSetCurrent(int nIdVST, short nProgramIndex);

		/// <summary>
		/// Parameter counts are per program, hence the nProgramIndex argument.
		/// </summary>
		[System.Runtime.InteropServices.DispId(48)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short VstProgramParamsGetCount(int nIdVST, short nProgramIndex);

		/// <summary>
		/// pValue is ref, so the default value is written into the caller's float, while the short
		/// return carries the result code.
		/// </summary>
		[System.Runtime.InteropServices.DispId(49)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short VstProgramParamGetDefaultValue(int nIdVST, short nProgramIndex, short nParamIndex, ref float pValue);

		/// <summary>
		/// Same shape as VstProgramParamGetDefaultValue, but reports the current value.
		/// </summary>
		[System.Runtime.InteropServices.DispId(50)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short VstProgramParamGetValue(int nIdVST, short nProgramIndex, short nParamIndex, ref float pValue);

		/// <summary>
		/// Sets by value what VstProgramParamGetValue reads back through ref.
		/// </summary>
		[System.Runtime.InteropServices.DispId(51)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short VstProgramParamSetValue(int nIdVST, short nProgramIndex, short nParamIndex, float fValue);

		/// <summary>
		/// enumVstParamInfo selects which text to return; like VstGetInfoString, the BSTR is
		/// converted and released by the interop layer.
		/// </summary>
		[System.Runtime.InteropServices.DispId(52)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		string VstProgramParamGetInfo(int nIdVST, short nProgramIndex, short nParamIndex, ACTIVESOUNDEDITORLib.enumVstParamInfo nInfo);
		
		/// <summary>
		/// Returns the program name as a managed string converted from a BSTR.
		/// </summary>
		[System.Runtime.InteropServices.DispId(53)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		string VstProgramNameGet(int nIdVST, short nProgramIndex);
		
		/// <summary>
		/// The new name crosses as a BSTR; the status comes back as a short.
		/// </summary>
		[System.Runtime.InteropServices.DispId(54)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short VstProgramNameSet(int nIdVST, short nProgramIndex, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strName);
		
		/// <summary>
		/// This and the next two members pass their amount as a single float.
		/// </summary>
		[System.Runtime.InteropServices.DispId(55)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short TempoApply(int nStartPosition, int nEndPosition, float fTempoPerc);
		
		[System.Runtime.InteropServices.DispId(56)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short PlaybackRateApply(int nStartPosition, int nEndPosition, float fPlaybackRatePerc);
		
		[System.Runtime.InteropServices.DispId(57)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short PitchApply(int nStartPosition, int nEndPosition, float fPitch);
		
		/// <summary>
		/// Needs only the range.
		/// </summary>
		[System.Runtime.InteropServices.DispId(58)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short ReverseApply(int nStartPosition, int nEndPosition);

		/// <summary>
		/// nFilterName and nFilterType are enums sent as integers, and the four floats are passed
		/// unchanged.
		/// </summary>
		[System.Runtime.InteropServices.DispId(59)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short FilterApply(int nStartPosition, int nEndPosition, ACTIVESOUNDEDITORLib.enumFilterNames nFilterName, ACTIVESOUNDEDITORLib.enumFilterTypes nFilterType, float fFrequency1, float fFrequency2, float fGain, float fTransitionTime);
		
		/// <summary>
		/// bSavePitch uses enumBoolean, so a C# bool must be mapped to it first.
		/// </summary>
		[System.Runtime.InteropServices.DispId(60)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short DeClickFilterApply(int nStartPosition, int nEndPosition, int nSensitivity, int nGroupSensitivity, ACTIVESOUNDEDITORLib.enumBoolean bSavePitch);
		
		/// <summary>
		/// Takes a range separate from the one passed to DeNoiseFilterApply below, so the two
		/// ranges need not match.
		/// </summary>
		[System.Runtime.InteropServices.DispId(61)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short DeNoiseFilterProfileSet(int nStartPosition, int nEndPosition);
		
		/// <summary>
		/// nWindowType is an enumWindowTypes value, nWindowSize is an int, and the three floats are
		/// passed unchanged.
		/// </summary>
		[System.Runtime.InteropServices.DispId(62)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		short DeNoiseFilterApply(int nStartPosition, int nEndPosition, ACTIVESOUNDEDITORLib.enumWindowTypes nWindowType, int nWindowSize, float fNoiseGain, float fFrequencySmoothing, float fAttackDecayTime);

		/// <summary>
		/// The only member here that takes an enumVolumeAutomationPosUnits. It is not tied to a
		/// point index, unlike the per-point methods.
		/// </summary>
		[System.Runtime.InteropServices.DispId(63)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationSetScales(ACTIVESOUNDEDITORLib.enumVolumeAutomationPosUnits nPositionUnit, ACTIVESOUNDEDITORLib.enumVolumeScales nScaleType);
		
		/// <summary>
		/// Unlike the hidden VolumeAutomationPointAdd, this takes no nScaleType. It adds an
		/// enumVolumeCurves value and a designer id, the same kind of id that ICurveDesigner
		/// members take.
		/// </summary>
		[System.Runtime.InteropServices.DispId(64)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationPointAddNew(float fPosition, float fVolumeLevel, ACTIVESOUNDEDITORLib.enumVolumeCurves nCurveType, int nDesignerUniqueId);
		
		/// <summary>
		/// Visible counterpart of the hidden VolumeAutomationPointGetParams, with no nScaleType
		/// argument; position and level still return through ref floats.
		/// </summary>
		[System.Runtime.InteropServices.DispId(65)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationPointGetParameters(int nIndexVolumePoint, ref float fPosition, ref float fVolumeLevel);

		/// <summary>
		/// Takes the same index and two floats as VolumeAutomationPointGetParameters, passed by
		/// value.
		/// </summary>
		[System.Runtime.InteropServices.DispId(66)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationPointSetParameters(int nIndexVolumePoint, float fPosition, float fVolumeLevel);
		
		/// <summary>
		/// Needs only the range.
		/// </summary>
		[System.Runtime.InteropServices.DispId(67)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes NormalizationToPeakApply(int nStartPosition, int nEndPosition);

		/// <summary>
		/// Calls bind by this number, so it must stay 69 whatever its place in the declaration. The
		/// three floats are passed unchanged.
		/// </summary>
		[System.Runtime.InteropServices.DispId(69)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		ACTIVESOUNDEDITORLib.enumErrorCodes NormalizationToTargetApply(int nStartPosition, int nEndPosition, float fTargetLevelPerc, float fBelowLevelPerc, float fAboveLevelPerc);
	}
}
#pragma warning restore CS1591
