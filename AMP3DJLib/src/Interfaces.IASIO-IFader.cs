/*
 * Declares six COM interfaces that managed code uses to call into an external audio component:
 * device and channel routing, a curve editor, custom sound processors, a timed playback list, a
 * display surface and a fader between two players. No member has a managed body. Each is marked
 * InternalCall, so the runtime forwards the call to the COM object the interface was obtained
 * from. All six interfaces are dispatch-only, so a call is matched by its DispId and not by its
 * position in the declaration. Several interfaces return an int from a creating or loading call,
 * and that int has the same type as an identifier parameter taken by their other members.
 */
namespace AMP3DJLib {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// These attributes bind the interface to an existing COM type instead of a managed
    /// implementation. The Guid is the interface identifier the COM object is queried for.
    /// InterfaceType 2 (InterfaceIsIDispatch) routes every call through IDispatch by DispId.
    /// TypeLibType 4096 is TypeLibTypeFlags.FDispatchable. Changing the Guid or any DispId still
    /// compiles but breaks the binding at run time. The same four attributes sit on each interface
    /// in this namespace. Here every device, channel and player index is a short, so no value above
    /// 32767 can be passed.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("1654AC53-205B-454F-94D9-08129EB85F42")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    public interface IASIO {
        
        /// <summary>
        /// Takes no arguments and returns the device count as a short, the same type used for every
        /// nDeviceIndex below.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        short DeviceGetCount();
        
        /// <summary>
        /// The description comes back as a BSTR, which the marshaler converts to a managed string.
        /// The caller gets an ordinary string and handles no native memory.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        string DeviceGetDesc(short nDeviceIndex);
        
        /// <summary>
        /// Takes the sample rate as an int, unlike the short indexes, and the first output channel
        /// as a separate short next to the channel-mode enum. Status comes back as an
        /// enumErrorCodes value that the caller has to check. DeviceIsStarted, at DispId 18, reads
        /// back the started state for the same index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        AMP3DJLib.enumErrorCodes DeviceStart(short nDeviceIndex, int nSampleRate, AMP3DJLib.enumAsioChannelModes nChannelMode, short nOutputChannelFirst);
        
        /// <summary>
        /// Takes only the device index, like DeviceStart. Its result is also an enumErrorCodes
        /// status, not void.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        AMP3DJLib.enumErrorCodes DeviceStop(short nDeviceIndex);
        
        /// <summary>
        /// Takes a device index and returns a short. DispId 14 is the reverse pairing: it takes an
        /// output index and returns a short device index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        short DeviceGetOutputIndex(short nDeviceIndex);
        
        /// <summary>
        /// Input and output channel sets are chosen by an enumBoolean argument, not a bool. The
        /// same flag appears in the channel description, volume and latency members, so a count
        /// read with one flag value applies to calls made with that same value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        short DeviceGetChannelsCount(short nDeviceIndex, AMP3DJLib.enumBoolean bInputChannel);
        
        /// <summary>
        /// A channel is addressed by three arguments: device index, channel index and the
        /// input/output flag. The description returns as a BSTR that is converted to a string, as
        /// in DeviceGetDesc.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        string DeviceGetChannelDesc(short nDeviceIndex, short nChannelIndex, AMP3DJLib.enumBoolean bInputChannel);
        
        /// <summary>
        /// Takes only a device index and returns an enumErrorCodes status, so the caller learns of
        /// failure only by checking it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        AMP3DJLib.enumErrorCodes ControlPanelDisplay(short nDeviceIndex);
        
        /// <summary>
        /// This is the only IASIO member that takes both a player index and a device index. The
        /// channel range is given by a first channel and a total count, all shorts.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        AMP3DJLib.enumErrorCodes AttachInputChannelToPlayer(short nPlayer, short nDeviceIndex, short nFirstChannel, short nTotalChannels);
        
        /// <summary>
        /// The float returned here depends on the nScaleType passed. When writing this value back
        /// through DeviceMasterVolumeSet, pass the same scale, or the number will be read on a
        /// different scale.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        float DeviceMasterVolumeGet(short nDeviceIndex, AMP3DJLib.enumBoolean bInputChannel, AMP3DJLib.enumVolumeScales nScaleType);
        
        /// <summary>
        /// Setter matching DispId 10 with the same device, flag and scale arguments, plus the float
        /// volume. It returns a status code instead of the new value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        AMP3DJLib.enumErrorCodes DeviceMasterVolumeSet(short nDeviceIndex, AMP3DJLib.enumBoolean bInputChannel, float fVolume, AMP3DJLib.enumVolumeScales nScaleType);
        
        /// <summary>
        /// Per-channel form of the master volume getter. It adds a channel index between the device
        /// index and the input/output flag, and the float again depends on nScaleType.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        float DeviceChannelVolumeGet(short nDeviceIndex, short nChannelIndex, AMP3DJLib.enumBoolean bInputChannel, AMP3DJLib.enumVolumeScales nScaleType);
        
        /// <summary>
        /// Per-channel setter paired with DispId 12. Its argument order is device, channel, flag,
        /// volume, then scale; keep it exactly, because the dispatch call passes the arguments in
        /// this order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        AMP3DJLib.enumErrorCodes DeviceChannelVolumeSet(short nDeviceIndex, short nChannelIndex, AMP3DJLib.enumBoolean bInputChannel, float fVolume, AMP3DJLib.enumVolumeScales nScaleType);
        
        /// <summary>
        /// Reverse of DeviceGetOutputIndex: takes an output index and returns a short device index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        short DeviceGetIndexFromOutput(short nOutputIndex);
        
        /// <summary>
        /// Returns latency as an int for one device and one side (input or output) chosen by the
        /// enumBoolean flag. No unit is stated in the signature.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        int DeviceLatencyGet(short nDeviceIndex, AMP3DJLib.enumBoolean bInputChannel);
        
        /// <summary>
        /// Routes a player to a channel index and returns a status. PlayerOutputChannelGet, at
        /// DispId 17, reads the short back for the same player.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        AMP3DJLib.enumErrorCodes PlayerOutputChannelSet(short nPlayer, short nChannelIndex);
        
        /// <summary>
        /// Takes only the player index and returns the short channel index that DispId 16 sets.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        short PlayerOutputChannelGet(short nPlayer);
        
        /// <summary>
        /// Returns a plain bool, unlike the enumBoolean flags passed into the other members of this
        /// interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        bool DeviceIsStarted(short nDeviceIndex);
        
        /// <summary>
        /// Returns a per-device string marshaled from a BSTR, like the other string getters here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        string DeviceGetDriverPathname(short nDeviceIndex);
    }
    
    /// <summary>
    /// Create returns an int, and every other member takes an int nDesignerUniqueId as its first
    /// argument. Window and bitmap handles are passed as 32-bit ints tagged with the OLE_HANDLE
    /// alias, and geometry is always left, top, width and height as ints. Some members move raw int
    /// values the marshaler does not interpret, so the caller decides what those numbers mean.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("9B0D31D8-C99C-440E-9249-A0F1B37A9A4F")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    public interface ICurveDesigner {
        
        /// <summary>
        /// Takes a parent window handle as an OLE_HANDLE int plus the initial rectangle, and
        /// returns an int. Move, at DispId 2, takes the same four geometry values after the
        /// identifier.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        int Create([System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hWndParent, int nLeft, int nTop, int nWidth, int nHeight);
        
        /// <summary>
        /// Same left, top, width and height order as Create, preceded by the designer identifier.
        /// Status comes back as an enumErrorCodes value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        AMP3DJLib.enumErrorCodes Move(int nDesignerUniqueId, int nLeft, int nTop, int nWidth, int nHeight);
        
        /// <summary>
        /// Visibility is passed as enumBoolean, not bool, following the convention of these
        /// interfaces.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        AMP3DJLib.enumErrorCodes Show(int nDesignerUniqueId, AMP3DJLib.enumBoolean bShow);
        
        /// <summary>
        /// Takes only the identifier and returns a status. Nothing on the managed side tracks which
        /// identifiers remain valid afterwards.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        AMP3DJLib.enumErrorCodes Destroy(int nDesignerUniqueId);
        
        /// <summary>
        /// Takes only the identifier and returns a status, like Destroy.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        AMP3DJLib.enumErrorCodes Refresh(int nDesignerUniqueId);
        
        /// <summary>
        /// pParamData is a plain int, so the marshaler passes the number unchanged. Whatever it
        /// refers to must be meaningful to the COM component, and SetGraphicalSettings takes it in
        /// the same form.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        AMP3DJLib.enumErrorCodes GetGraphicalSettings(int nDesignerUniqueId, int pParamData);
        
        /// <summary>
        /// Mirror of GetGraphicalSettings with the same identifier-plus-int signature. The int is
        /// again passed through unchanged.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        AMP3DJLib.enumErrorCodes SetGraphicalSettings(int nDesignerUniqueId, int pParamData);
        
        /// <summary>
        /// The path is marshaled as a BSTR. nMode is an enumBitmapModes value shared with
        /// SetBackPictureFromHandle, so both ways of setting the picture take the same mode
        /// choices.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        AMP3DJLib.enumErrorCodes SetBackPictureFromFile(int nDesignerUniqueId, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, AMP3DJLib.enumBitmapModes nMode);
        
        /// <summary>
        /// Same role as the file form, but takes a bitmap handle passed as an OLE_HANDLE int
        /// instead of a path.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        AMP3DJLib.enumErrorCodes SetBackPictureFromHandle(int nDesignerUniqueId, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hBitmap, AMP3DJLib.enumBitmapModes nMode);
        
        /// <summary>
        /// Takes one enumVolumeCurves value for the designer and returns a status.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        AMP3DJLib.enumErrorCodes DisplayCurveType(int nDesignerUniqueId, AMP3DJLib.enumVolumeCurves nCurveType);
        
        /// <summary>
        /// The four coordinates are ref shorts. The caller passes variables that the call can
        /// overwrite, and the values read back fit the shorts that SetPoints takes, so the results
        /// can be passed straight to it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        AMP3DJLib.enumErrorCodes GetPoints(int nDesignerUniqueId, ref short nLeftX, ref short nLeftY, ref short nRightX, ref short nRightY);
        
        /// <summary>
        /// By-value counterpart of GetPoints, with arguments in the same order: left X, left Y,
        /// right X, right Y.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        AMP3DJLib.enumErrorCodes SetPoints(int nDesignerUniqueId, short nLeftX, short nLeftY, short nRightX, short nRightY);
    }
    
    /// <summary>
    /// ExternalLoad and InternalLoad each return an int of the same type as nIdDsp. Free takes that
    /// int alone, and most other members take a player index followed by nIdDsp. UseFloatSamples
    /// takes neither a player nor an identifier. Several members carry raw int values (callback,
    /// parameters, info) that are passed through without marshaling.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("1D893DB6-A137-457E-B700-10BAC55C4F3D")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    public interface ICustomDSP {
        
        /// <summary>
        /// Takes a player index and a path marshaled as a BSTR, and returns an int instead of an
        /// enumErrorCodes status.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        int ExternalLoad(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Takes only a player index and returns an int, like ExternalLoad.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        int InternalLoad(short nPlayer);
        
        /// <summary>
        /// The only member here besides UseFloatSamples with no player argument. It takes just the
        /// int identifier and returns a status.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        AMP3DJLib.enumErrorCodes Free(int nIdDsp);
        
        /// <summary>
        /// Selects a function by an enumDspExternalFunctions value plus a name passed as a BSTR
        /// string, for a given player and identifier.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        AMP3DJLib.enumErrorCodes ExternalSetFunction(short nPlayer, int nIdDsp, AMP3DJLib.enumDspExternalFunctions nFunctionType, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strFunctionName);
        
        /// <summary>
        /// pCallback is an int, so the marshaler hands the number over unchanged. The caller
        /// decides what value it holds and must keep that value usable for as long as the component
        /// may rely on it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        AMP3DJLib.enumErrorCodes InternalSetFunction(short nPlayer, int nIdDsp, int pCallback);
        
        /// <summary>
        /// Besides the on/off enumBoolean, takes two further ints, nUserData and nPriority, which
        /// are passed through without interpretation.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        AMP3DJLib.enumErrorCodes Enable(short nPlayer, int nIdDsp, AMP3DJLib.enumBoolean bEnable, int nUserData, int nPriority);
        
        /// <summary>
        /// pParameters is a raw int passed unchanged, in the same form that ExternalSetParameters
        /// takes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        AMP3DJLib.enumErrorCodes ExternalGetParameters(short nPlayer, int nIdDsp, int pParameters);
        
        /// <summary>
        /// Mirror of ExternalGetParameters with the same player, identifier and int arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        AMP3DJLib.enumErrorCodes ExternalSetParameters(short nPlayer, int nIdDsp, int pParameters);
        
        /// <summary>
        /// Returns an int instead of an enumErrorCodes status. The command text is a BSTR, and the
        /// parent window is an OLE_HANDLE int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        int ExternalSendCommand(short nPlayer, int nIdDsp, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hWndParent, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strCommand);
        
        /// <summary>
        /// Takes an enumBoolean to show or hide, a parent window handle as an OLE_HANDLE int, and
        /// two int position values.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        AMP3DJLib.enumErrorCodes ExternalEditorShow(short nPlayer, int nIdDsp, AMP3DJLib.enumBoolean bShow, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hWndParent, int leftPos, int topPos);
        
        /// <summary>
        /// pInfo is passed as a raw int, like the parameter members above.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        AMP3DJLib.enumErrorCodes ExternalEditorGetInfo(short nPlayer, int nIdDsp, int pInfo);
        
        /// <summary>
        /// Takes a single enumBoolean and no player or identifier.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        AMP3DJLib.enumErrorCodes UseFloatSamples(AMP3DJLib.enumBoolean bUseFloatSamples);
    }
    
    /// <summary>
    /// DispIds here start at 2, and no member uses DispId 1. ListAddItem and ListAddItemEx return
    /// an int of the same type as nFileUniqueID. Most per-item members return a short instead of an
    /// enumErrorCodes value, and ListRemoveAll returns nothing.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("612D9545-5EDD-4281-A3D7-8C5CB3F2BAE7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    public interface IDelayedPlayback {
        
        /// <summary>
        /// Takes a player index, a path marshaled as a BSTR and an int delay, and returns an int.
        /// ListAddItemEx takes the same first three arguments followed by further settings.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        int ListAddItem(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, int nDelay);
        
        /// <summary>
        /// Extends ListAddItem with start and end positions, a loop count and fade-in and fade-out
        /// lengths, all ints. The Item range, loop-count and fade-time members later read or change
        /// these per item.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        int ListAddItemEx(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, int nDelay, int nStartPos, int nEndPos, int nLoopCount, int nFadeInLength, int nFadeOutLength);
        
        /// <summary>
        /// Takes the int item identifier and returns an int duration. The unit is not stated in the
        /// signature.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        int ItemGetDuration(int nFileUniqueID);
        
        /// <summary>
        /// Takes no player argument, even though items are added with one, so the count is not
        /// filtered by player.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        int ListGetCount();
        
        /// <summary>
        /// Takes the int item identifier and returns a short, not an enumErrorCodes value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        short ListRemoveItem(int nFileUniqueID);
        
        /// <summary>
        /// Returns void, so the call gives no result for the caller to check.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        void ListRemoveAll();
        
        /// <summary>
        /// Besides the item identifier, takes an enumBoolean that tells whether the item also
        /// leaves the list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        short ItemPlayNow(int nFileUniqueID, AMP3DJLib.enumBoolean bRemoveFromList);
        
        /// <summary>
        /// The new delay is named dwDelay here but has the same int type as nDelay in ListAddItem.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        short ItemResetDelay(int nFileUniqueID, int dwDelay);
        
        /// <summary>
        /// Both positions are ref ints that the call can overwrite. They correspond to the
        /// nStartPos and nEndPos given to ListAddItemEx and are written by ItemSetRange.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        short ItemGetRange(int nFileUniqueID, ref int nStartPos, ref int nEndPos);
        
        /// <summary>
        /// By-value counterpart of ItemGetRange, with the same start-then-end order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        short ItemSetRange(int nFileUniqueID, int nStartPos, int nEndPos);
        
        /// <summary>
        /// The loop count comes back through a ref int, and the short return is separate from it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        short ItemGetLoopCount(int nFileUniqueID, ref int nLoopCount);
        
        /// <summary>
        /// Writes the loop count that ItemGetLoopCount reads.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        short ItemSetLoopCount(int nFileUniqueID, int nLoopCount);
        
        /// <summary>
        /// Fade-in and fade-out lengths come back through two ref ints in that order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        short ItemGetFadeTime(int nFileUniqueID, ref int nFadeInLength, ref int nFadeOutLength);
        
        /// <summary>
        /// Writes both fade lengths in the same in-then-out order as ItemGetFadeTime.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        short ItemSetFadeTime(int nFileUniqueID, int nFadeInLength, int nFadeOutLength);
    }
    
    /// <summary>
    /// DispIds here run from 8 to 12. Create and Show take no identifier or player. SetHwnd takes a
    /// player index plus a window handle, and the two back-picture members take a path or a bitmap
    /// handle without a mode argument.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("C18476D8-223B-4651-91D8-DE4F1E7258A9")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    public interface IDisplay {
        
        /// <summary>
        /// Takes a target window handle as an OLE_HANDLE int and returns a short.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        short Create([System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hWndTarget);
        
        /// <summary>
        /// Takes an enumBoolean and returns a short; there is no identifier, unlike
        /// ICurveDesigner.Show.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        short Show(AMP3DJLib.enumBoolean bShow);
        
        /// <summary>
        /// The only IDisplay member with a player index. The window handle is again an OLE_HANDLE
        /// int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        short SetHwnd(short nPlayer, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hWndTarget);
        
        /// <summary>
        /// The path is marshaled as a BSTR. Unlike the ICurveDesigner form, this one takes no
        /// enumBitmapModes argument.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        AMP3DJLib.enumErrorCodes SetBackPictureFromFile([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Handle form of the back picture, with the bitmap passed as an OLE_HANDLE int and no mode
        /// argument.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        AMP3DJLib.enumErrorCodes SetBackPictureFromHandle([System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hBitmap);
    }
    
    /// <summary>
    /// DispIds here run from 16 to 21. Init takes a fade type and two player indexes. Exit returns
    /// nothing. The fade-in target volume pair works through an enumVolumeScales value, like the
    /// IASIO volume members.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("715E1DCD-0824-4DFF-9AC8-74DB46299FE7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    public interface IFader {
        
        /// <summary>
        /// Takes no arguments and returns a status.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        AMP3DJLib.enumErrorCodes StartManualFading();
        
        /// <summary>
        /// Returns void, so the call gives no status to check.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        void Exit();
        
        /// <summary>
        /// Takes an enumFadeTypes value and two short player indexes, A then B, and returns a
        /// status.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        AMP3DJLib.enumErrorCodes Init(AMP3DJLib.enumFadeTypes nFadeType, short nIndexPlayerA, short nIndexPlayerB);
        
        /// <summary>
        /// Takes a single short player index and returns a status.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        AMP3DJLib.enumErrorCodes PlayListUseSingle(short nPlayer);
        
        /// <summary>
        /// The float returned depends on nScaleType. Pass the same scale to FadeInTargetVolumeSet
        /// when writing a value read here back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        float FadeInTargetVolumeGet(AMP3DJLib.enumVolumeScales nScaleType);
        
        /// <summary>
        /// Takes the float volume before the scale, matching the order used by the IASIO volume
        /// setters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        AMP3DJLib.enumErrorCodes FadeInTargetVolumeSet(float fTargetVolume, AMP3DJLib.enumVolumeScales nScaleType);
    }
}
