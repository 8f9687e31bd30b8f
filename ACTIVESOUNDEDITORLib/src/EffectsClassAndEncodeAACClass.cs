/*
 * Managed proxies for two COM coclasses: one applies audio effects to position ranges of a sound
 * and manages effect setups, and the other reports AAC encode modes. Neither class has a managed
 * body. Each method is an extern InternalCall, so the runtime forwards the call to the COM object
 * created from the class GUID, through the interface that declares the member. PreserveSig keeps
 * the native return value as the result, so outcomes arrive as enumErrorCodes, Int16 or int values
 * that the caller must inspect. Several apply calls take only a range. The volume curve, equalizer
 * bands and loaded DSP or VST ids they use therefore come from earlier calls on the same instance,
 * so setup and apply must go through one object.
 */
namespace ACTIVESOUNDEDITORLib {
    
    /// <summary>
    /// ComImport with this Guid makes `new EffectsClass()` ask COM to create the coclass registered
    /// under that CLSID; if it isn't registered, construction throws a COMException.
    /// ClassInterfaceType.None means no class interface is generated, so late-bound access goes
    /// through IEffects. TypeLibType 2 is the FCanCreate flag, marking the coclass as creatable in
    /// its type library.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("FC450DE6-394B-4DF2-811C-31528757A429")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Int16)(2)))]
    public class EffectsClass : IEffects, Effects {
        
        /// <summary>
        /// Passes a single fVolume for the whole range, with nScaleType telling the component how
        /// to read that float. The DispId is the member number used by IDispatch callers, so it has
        /// to stay equal to the type library's value or late-bound calls reach the wrong method.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(1)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VolumeFlatApply(int nStartPosition, int nEndPosition, ACTIVESOUNDEDITORLib.enumChannels nAffectedChannel, float fVolume, ACTIVESOUNDEDITORLib.enumVolumeScales nScaleType);
        
        /// <summary>
        /// Same shape as VolumeFlatApply but with two levels, fInitialVolume and fFinalVolume, both
        /// read under the one nScaleType. Mixing scales between the two ends isn't possible through
        /// this signature.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(2)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VolumeSlidingApply(int nStartPosition, int nEndPosition, ACTIVESOUNDEDITORLib.enumChannels nAffectedChannel, float fInitialVolume, float fFinalVolume, ACTIVESOUNDEDITORLib.enumVolumeScales nScaleType);
        
        /// <summary>
        /// Takes no levels, only a range and channels, so the curve it applies can't come from its
        /// arguments. Build it first on this same instance with the VolumeAutomationPoint calls,
        /// VolumeAutomationLoad and VolumeAutomationSetScales.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(3)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationApply(int nStartPosition, int nEndPosition, ACTIVESOUNDEDITORLib.enumChannels nAffectedChannel);
        
        /// <summary>
        /// Takes nothing and returns only a code, so it can act only on the automation state held
        /// inside the COM object. It is the way to start a new curve instead of extending the
        /// current one.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(4)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationReset();
        
        /// <summary>
        /// The path is marshalled as a BSTR: the marshaller allocates it before the call and frees
        /// it afterwards. Ownership stays with the caller, and a null string arrives as a null
        /// BSTR.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(5)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationLoad([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Uses the same BSTR marshalling as VolumeAutomationLoad. A failed write shows up only in
        /// the returned enumErrorCodes value, because PreserveSig stops the runtime from converting
        /// it into an exception.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(6)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationSave([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Returns the count itself rather than an enumErrorCodes value, so the signature has no
        /// separate failure channel. Re-read it after adds or removals before indexing points
        /// again.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(7)))]
        public virtual extern int VolumeAutomationPointGetCount();
        
        /// <summary>
        /// TypeLibFunc 64 is the FHidden flag, so object browsers hide this member while it stays
        /// callable. VolumeAutomationPointAddNew takes an fPosition, a curve type and an int id
        /// instead of the fPositionPerc used here.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(8)))]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Int16)(64)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationPointAdd(float fPositionPerc, float fVolumeLevel, ACTIVESOUNDEDITORLib.enumVolumeScales nScaleType);
        
        /// <summary>
        /// Takes the int point index that the get and set calls also use. After a removal, call
        /// VolumeAutomationPointGetCount again rather than relying on an earlier count.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(9)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationPointRemove(int nIndexVolumePoint);
        
        /// <summary>
        /// fPositionPerc and fVolumeLevel are ref, so they marshal as pointers to floats that the
        /// component writes. C# requires them to be assigned before the call; check the returned
        /// code before trusting the new values. nScaleType is passed by value, so it is an input
        /// here, not something reported back.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(10)))]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Int16)(64)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationPointGetParams(int nIndexVolumePoint, ref float fPositionPerc, ref float fVolumeLevel, ACTIVESOUNDEDITORLib.enumVolumeScales nScaleType);
        
        /// <summary>
        /// Hidden mirror of VolumeAutomationPointGetParams: the same index, position and level,
        /// this time passed by value. nScaleType again applies to how fVolumeLevel is taken.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(11)))]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Int16)(64)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationPointSetParams(int nIndexVolumePoint, float fPositionPerc, float fVolumeLevel, ACTIVESOUNDEDITORLib.enumVolumeScales nScaleType);
        
        /// <summary>
        /// pParamData crosses as a plain 32-bit int with no conversion. The managed side neither
        /// pins nor copies anything for it, so whatever it refers to is left entirely to the
        /// component for the chosen nEffect.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(12)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes DirectXApply(int nStartPosition, int nEndPosition, ACTIVESOUNDEDITORLib.enumDirectXEffects nEffect, int pParamData);
        
        /// <summary>
        /// Like VolumeAutomationApply, it takes only a range. The bands it uses are whatever this
        /// instance holds from EqualizerLoad, EqualizerLoadPresets or the EqualizerBand calls.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(13)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerApply(int nStartPosition, int nEndPosition);
        
        /// <summary>
        /// Acts only on the equalizer state inside the COM object, since it has no arguments.
        /// Follow it with band or preset calls before EqualizerApply.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(14)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerReset();
        
        /// <summary>
        /// The path goes in as a caller-owned BSTR, as with the automation file calls. The outcome
        /// is known only from the returned code.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(15)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerLoad([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Writes the current band setup, so calling it after EqualizerReset with no bands added
        /// saves whatever empty state the component keeps.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(16)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerSave([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// With EqualizerBandGetFrequency, this is the only index-based way to walk the bands. All
        /// the other band calls address a band by frequency, so enumeration means reading each
        /// frequency by index first.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(17)))]
        public virtual extern int EqualizerBandGetCount();
        
        /// <summary>
        /// Returns a bare float, so an index outside the band count can't be reported through an
        /// error code here.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(18)))]
        public virtual extern float EqualizerBandGetFrequency(int nIndex);
        
        /// <summary>
        /// Afterwards, a band is reached only through fFrequency: Remove, SetGain, GetParams and
        /// SetParams take no index. Keep the exact float passed here to address the band again.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(19)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerBandAdd(float fFrequency, float fBandWidth, float fGain);
        
        /// <summary>
        /// Selects the band by frequency, not by index. A value that differs from the one given to
        /// EqualizerBandAdd has to be detected through the returned code.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(20)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerBandRemove(float fFrequency);
        
        /// <summary>
        /// Changes only the gain. To change the bandwidth as well, use EqualizerBandSetParams,
        /// which takes both for the same frequency key.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(21)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerBandSetGain(float fFrequency, float fGain);
        
        /// <summary>
        /// fBandWidth and fGain are ref floats that the component fills through pointers. The
        /// frequency is the lookup key and is passed by value.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(22)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerBandGetParams(float fFrequency, ref float fBandWidth, ref float fGain);
        
        /// <summary>
        /// Keyed by fFrequency like the other band calls, so the frequency itself can't be changed
        /// here. Changing it would take a remove followed by an add.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(23)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerBandSetParams(float fFrequency, float fBandWidth, float fGain);
        
        /// <summary>
        /// The preset is an enumerated value, not a path, so it takes the place of EqualizerLoad as
        /// a source of bands without any file marshalling.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(24)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes EqualizerLoadPresets(ACTIVESOUNDEDITORLib.enumEqualizerPresets nPreset);
        
        /// <summary>
        /// nIdDsp is an int of the kind the two CustomDsp…Load calls return. nUserData crosses
        /// unchanged as a plain int, so its meaning lies with the DSP that receives it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(25)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspApply(int nStartPosition, int nEndPosition, int nIdDsp, int nUserData);
        
        /// <summary>
        /// Returns an int rather than enumErrorCodes. Its result can't be compared with the error
        /// enum without a cast, and it is the value the other CustomDsp calls take as nIdDsp.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(26)))]
        public virtual extern int CustomDspExternalLoad([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Takes no path, unlike CustomDspExternalLoad. It also yields an int, which the rest of
        /// the group takes as nIdDsp.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(27)))]
        public virtual extern int CustomDspInternalLoad();
        
        /// <summary>
        /// Releases by the same int id. Its result is an enumErrorCodes value, unlike the plain int
        /// returned by the two load calls.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(28)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspFree(int nIdDsp);
        
        /// <summary>
        /// nFunctionType chooses which slot strFunctionName fills for the given id. The name
        /// crosses as a BSTR that the marshaller frees after the call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(29)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspExternalSetFunction(int nIdDsp, ACTIVESOUNDEDITORLib.enumDspExternalFunctions nFunctionType, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string strFunctionName);
        
        /// <summary>
        /// pCallback is a bare int. If a managed delegate is to serve here, it must first be turned
        /// into a function pointer, and the delegate must be kept reachable for as long as the
        /// component may call it, or the garbage collector can reclaim it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(30)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspInternalSetFunction(int nIdDsp, int pCallback);
        
        /// <summary>
        /// pParameters is passed by value and isn't ref, so any data this call returns can come
        /// back only through memory that the int refers to, never through a managed variable.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(31)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspExternalGetParameters(int nIdDsp, int pParameters);
        
        /// <summary>
        /// Mirrors CustomDspExternalGetParameters with the same untyped int. The caller owns
        /// whatever it refers to for the duration of the call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(32)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspExternalSetParameters(int nIdDsp, int pParameters);
        
        /// <summary>
        /// hWndParent carries the stdole.OLE_HANDLE alias but marshals as a plain int. The int
        /// result is not an enumErrorCodes value.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(33)))]
        public virtual extern int CustomDspExternalSendCommand(int nIdDsp, [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hWndParent, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string strCommand);
        
        /// <summary>
        /// bShow is enumBoolean, not System.Boolean, so pass its enum members. leftPos and topPos
        /// are plain ints placed beside the parent handle.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(34)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspExternalEditorShow(int nIdDsp, ACTIVESOUNDEDITORLib.enumBoolean bShow, [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hWndParent, int leftPos, int topPos);
        
        /// <summary>
        /// pInfo is another untyped int whose target memory the component fills. Nothing is copied
        /// back on the managed side.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(35)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspExternalEditorGetInfo(int nIdDsp, int pInfo);
        
        /// <summary>
        /// Takes no DSP id, so nothing in its arguments ties it to one loaded DSP. It changes how
        /// the instance feeds samples to custom DSPs in general.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(36)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes CustomDspUseFloatSamples(ACTIVESOUNDEDITORLib.enumBoolean bUseFloatSamples);
        
        /// <summary>
        /// Returns Int16, not enumErrorCodes, like most of the VST, tempo, pitch and filter calls.
        /// Comparing the result with enum members needs a cast.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(37)))]
        public virtual extern System.Int16 VstApply(int nStartPosition, int nEndPosition, int nIdVST);
        
        /// <summary>
        /// Returns an int, the type that every VST call takes as nIdVST. The path crosses as a
        /// caller-owned BSTR.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(38)))]
        public virtual extern int VstLoad([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Returns an int rather than Int16 or enumErrorCodes, so its result can't be read the same
        /// way as the other VST calls.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(39)))]
        public virtual extern int VstFree(int nIdVST);
        
        /// <summary>
        /// pParamData is an untyped int that the component writes through. VstGetInfoString is the
        /// string-returning form.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(40)))]
        public virtual extern System.Int16 VstGetInfo(int nIdVST, int pParamData);
        
        /// <summary>
        /// The returned BSTR is converted to a managed string by the marshaller, which then frees
        /// the native copy. nInfo chooses which text comes back.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(41)))]
        public virtual extern string VstGetInfoString(int nIdVST, ACTIVESOUNDEDITORLib.enumVstInfo nInfo);
        
        /// <summary>
        /// Same shape as CustomDspExternalEditorShow, but it returns Int16 and is keyed by nIdVST.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(42)))]
        public virtual extern System.Int16 VstEditorShow(int nIdVST, ACTIVESOUNDEDITORLib.enumBoolean bShow, [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hWndParent, int leftPos, int topPos);
        
        /// <summary>
        /// Moves the editor to leftPos and topPos for one id. It takes no parent handle, so it
        /// relies on the editor already being shown through VstEditorShow.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(43)))]
        public virtual extern System.Int16 VstEditorMove(int nIdVST, int leftPos, int topPos);
        
        /// <summary>
        /// Fills the memory referred to by the untyped int pParamData, in the same pattern as
        /// VstGetInfo.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(44)))]
        public virtual extern System.Int16 VstEditorGetInfo(int nIdVST, int pParamData);
        
        /// <summary>
        /// The count is Int16, the same width as every nProgramIndex, so program indexes fit in a
        /// short throughout the VST group.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(45)))]
        public virtual extern System.Int16 VstProgramsGetCount(int nIdVST);
        
        /// <summary>
        /// Returns the current program as Int16. Failure and index share this one value, since the
        /// signature has no separate code.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(46)))]
        public virtual extern System.Int16 VstProgramGetCurrent(int nIdVST);
        
        /// <summary>
        /// Sets the current program using an Int16 index within the bounds of VstProgramsGetCount.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(47)))]
        public virtual extern System.Int16 VstProgramSetCurrent(int nIdVST, System.Int16 nProgramIndex);
        
        /// <summary>
        /// Parameter counts are per program, so take nProgramIndex here and give it again with each
        /// nParamIndex in the calls that follow.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(48)))]
        public virtual extern System.Int16 VstProgramParamsGetCount(int nIdVST, System.Int16 nProgramIndex);
        
        /// <summary>
        /// pValue is a ref float that the component writes. It must be assigned before the call,
        /// and the Int16 result tells whether it was filled.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(49)))]
        public virtual extern System.Int16 VstProgramParamGetDefaultValue(int nIdVST, System.Int16 nProgramIndex, System.Int16 nParamIndex, ref float pValue);
        
        /// <summary>
        /// Reads the current value rather than the default, through the same ref float pattern as
        /// VstProgramParamGetDefaultValue.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(50)))]
        public virtual extern System.Int16 VstProgramParamGetValue(int nIdVST, System.Int16 nProgramIndex, System.Int16 nParamIndex, ref float pValue);
        
        /// <summary>
        /// Takes the value by value. Read it back with VstProgramParamGetValue if the stored value
        /// needs confirming.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(51)))]
        public virtual extern System.Int16 VstProgramParamSetValue(int nIdVST, System.Int16 nProgramIndex, System.Int16 nParamIndex, float fValue);
        
        /// <summary>
        /// Returns a marshaller-freed BSTR as a managed string. nInfo chooses which text about the
        /// parameter comes back.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(52)))]
        public virtual extern string VstProgramParamGetInfo(int nIdVST, System.Int16 nProgramIndex, System.Int16 nParamIndex, ACTIVESOUNDEDITORLib.enumVstParamInfo nInfo);
        
        /// <summary>
        /// Takes the program index as Int16 and returns the name as a string, with the BSTR
        /// released by the marshaller.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(53)))]
        public virtual extern string VstProgramNameGet(int nIdVST, System.Int16 nProgramIndex);
        
        /// <summary>
        /// strName goes in as a caller-owned BSTR, and the result is Int16 rather than
        /// enumErrorCodes.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(54)))]
        public virtual extern System.Int16 VstProgramNameSet(int nIdVST, System.Int16 nProgramIndex, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string strName);
        
        /// <summary>
        /// fTempoPerc is a float percentage, and the result is Int16. Range handling matches the
        /// other Apply calls.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(55)))]
        public virtual extern System.Int16 TempoApply(int nStartPosition, int nEndPosition, float fTempoPerc);
        
        /// <summary>
        /// Same shape as TempoApply, with fPlaybackRatePerc as the percentage.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(56)))]
        public virtual extern System.Int16 PlaybackRateApply(int nStartPosition, int nEndPosition, float fPlaybackRatePerc);
        
        /// <summary>
        /// fPitch is a float whose unit isn't stated by its name, unlike the Perc-suffixed tempo
        /// and rate arguments.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(57)))]
        public virtual extern System.Int16 PitchApply(int nStartPosition, int nEndPosition, float fPitch);
        
        /// <summary>
        /// Takes only a range, so it needs no setup calls beforehand.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(58)))]
        public virtual extern System.Int16 ReverseApply(int nStartPosition, int nEndPosition);
        
        /// <summary>
        /// nFilterName and nFilterType are enums. The two frequencies, gain and transition time are
        /// always passed, whatever filter the enums select.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(59)))]
        public virtual extern System.Int16 FilterApply(int nStartPosition, int nEndPosition, ACTIVESOUNDEDITORLib.enumFilterNames nFilterName, ACTIVESOUNDEDITORLib.enumFilterTypes nFilterType, float fFrequency1, float fFrequency2, float fGain, float fTransitionTime);
        
        /// <summary>
        /// bSavePitch is enumBoolean, not bool. nSensitivity and nGroupSensitivity are plain ints.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(60)))]
        public virtual extern System.Int16 DeClickFilterApply(int nStartPosition, int nEndPosition, int nSensitivity, int nGroupSensitivity, ACTIVESOUNDEDITORLib.enumBoolean bSavePitch);
        
        /// <summary>
        /// Takes a range but no filter settings, while DeNoiseFilterApply takes settings with its
        /// own range. The profile taken here is therefore held for the later apply call, so call
        /// this one first.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(61)))]
        public virtual extern System.Int16 DeNoiseFilterProfileSet(int nStartPosition, int nEndPosition);
        
        /// <summary>
        /// Takes window type, window size, noise gain, smoothing and attack/decay time. The noise
        /// profile comes from the earlier DeNoiseFilterProfileSet, not from these arguments.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(62)))]
        public virtual extern System.Int16 DeNoiseFilterApply(int nStartPosition, int nEndPosition, ACTIVESOUNDEDITORLib.enumWindowTypes nWindowType, int nWindowSize, float fNoiseGain, float fFrequencySmoothing, float fAttackDecayTime);
        
        /// <summary>
        /// Sets the position unit and scale once on the instance, so VolumeAutomationPointAddNew
        /// and the Parameters get and set calls take no scale argument of their own.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(63)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationSetScales(ACTIVESOUNDEDITORLib.enumVolumeAutomationPosUnits nPositionUnit, ACTIVESOUNDEDITORLib.enumVolumeScales nScaleType);
        
        /// <summary>
        /// fPosition is read in the unit chosen by VolumeAutomationSetScales. nDesignerUniqueId is
        /// a plain int passed through unchanged.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(64)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationPointAddNew(float fPosition, float fVolumeLevel, ACTIVESOUNDEDITORLib.enumVolumeCurves nCurveType, int nDesignerUniqueId);
        
        /// <summary>
        /// ref floats filled through pointers. Unlike VolumeAutomationPointGetParams it takes no
        /// scale argument and relies on VolumeAutomationSetScales instead.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(65)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationPointGetParameters(int nIndexVolumePoint, ref float fPosition, ref float fVolumeLevel);
        
        /// <summary>
        /// Index-addressed like the other point calls. Position and level follow the scales set
        /// through VolumeAutomationSetScales.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(66)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VolumeAutomationPointSetParameters(int nIndexVolumePoint, float fPosition, float fVolumeLevel);
        
        /// <summary>
        /// Takes only a range, so the target level it uses is chosen by the component, unlike
        /// NormalizationToTargetApply.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(67)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes NormalizationToPeakApply(int nStartPosition, int nEndPosition);
        
        /// <summary>
        /// fTargetLevelPerc, fBelowLevelPerc and fAboveLevelPerc are float percentages passed by
        /// value. The result is an enumErrorCodes value.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(69)))]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes NormalizationToTargetApply(int nStartPosition, int nEndPosition, float fTargetLevelPerc, float fBelowLevelPerc, float fAboveLevelPerc);
    }
    
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("ABB4CE38-3C34-4725-81FE-4B3E4A5D477E")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Int16)(2)))]
    public partial class EncodeAACClass : IEncodeAAC, EncodeAAC {
        
        /// <summary>
        /// EncodeAACClass is a ComImport proxy like EffectsClass, created from its own GUID. This
        /// count is Int16, the same width as the index GetEncodeModeDesc takes, so a loop from zero
        /// to the count can stay in short.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(5)))]
        public virtual extern System.Int16 GetEncodeModesCount();
        
        /// <summary>
        /// The description comes back as a BSTR that the marshaller turns into a managed string and
        /// frees.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.InteropServices.DispIdAttribute(((System.Int32)(6)))]
        public virtual extern string GetEncodeModeDesc(System.Int16 nEncodeModeIndex);
    }
}
