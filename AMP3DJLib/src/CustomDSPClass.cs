/*
 * Exposes a COM component that manages loadable modules per player, as a creatable .NET class of
 * extern stubs that the runtime forwards to the unmanaged object. Two load calls take a player
 * index, one of them also a path, and return an int. The configuring calls take that player plus
 * an nIdDsp int, and Free takes nIdDsp alone. Each stub preserves the native signature, so results
 * arrive as raw ints or enumErrorCodes values and never as exceptions.
 */
namespace AMP3DJLib {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// new CustomDSPClass() triggers COM activation of the class with this CLSID. No class
    /// interface is generated, so members are reached through ICustomDSP or CustomDSP. Flag 2
    /// (FCanCreate) marks the class as creatable.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("1A78AB3B-5369-4F48-B555-857C7E022E52")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    public class CustomDSPClass : ICustomDSP, CustomDSP {
        
        /// <summary>
        /// nPlayer is a 16-bit short and strPathname is sent as a BSTR. The int result is returned
        /// exactly as the component produced it, because PreserveSig prevents any translation of an
        /// HRESULT into an exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        public virtual extern int ExternalLoad(short nPlayer, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// This takes only the player index and no path, and it also returns a raw int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern int InternalLoad(short nPlayer);
        
        /// <summary>
        /// Unlike most members here, this needs only nIdDsp and no player index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        public virtual extern enumErrorCodes Free(int nIdDsp);
        
        /// <summary>
        /// strFunctionName is marshaled as a BSTR and nFunctionType as the integer value of an
        /// enumDspExternalFunctions member. Only the component interprets the pairing of name and
        /// type.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        public virtual extern enumErrorCodes ExternalSetFunction(short nPlayer, int nIdDsp, enumDspExternalFunctions nFunctionType, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strFunctionName);
        
        /// <summary>
        /// pCallback is a plain int, so the runtime does no delegate-to-function-pointer marshaling
        /// here. A managed delegate cannot be passed directly.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        public virtual extern enumErrorCodes InternalSetFunction(short nPlayer, int nIdDsp, int pCallback);
        
        /// <summary>
        /// The same call switches on or off through enumBoolean. nUserData and nPriority are passed
        /// through untouched as ints.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        public virtual extern enumErrorCodes Enable(short nPlayer, int nIdDsp, enumBoolean bEnable, int nUserData, int nPriority);
        
        /// <summary>
        /// pParameters is a bare int both here and in ExternalSetParameters below. The caller, not
        /// the marshaler, must prepare whatever the component reads or fills.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        public virtual extern enumErrorCodes ExternalGetParameters(short nPlayer, int nIdDsp, int pParameters);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        public virtual extern enumErrorCodes ExternalSetParameters(short nPlayer, int nIdDsp, int pParameters);
        
        /// <summary>
        /// This returns an int rather than enumErrorCodes. hWndParent carries a window handle in an
        /// int through the OLE_HANDLE alias, and strCommand goes over as a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        public virtual extern int ExternalSendCommand(short nPlayer, int nIdDsp, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndParent, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strCommand);
        
        /// <summary>
        /// leftPos and topPos are plain ints passed alongside the hWndParent handle. bShow uses
        /// enumBoolean, so the same member both shows and hides.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        public virtual extern enumErrorCodes ExternalEditorShow(short nPlayer, int nIdDsp, enumBoolean bShow, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndParent, int leftPos, int topPos);
        
        /// <summary>
        /// pInfo is a plain int, so no structure marshaling happens. The caller supplies whatever
        /// the component expects there.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        public virtual extern enumErrorCodes ExternalEditorGetInfo(short nPlayer, int nIdDsp, int pInfo);
        
        /// <summary>
        /// This is the only member here that takes neither a player nor an nIdDsp, so nothing in
        /// its signature ties it to one player or loaded module.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        public virtual extern enumErrorCodes UseFloatSamples(enumBoolean bUseFloatSamples);
    }
}
