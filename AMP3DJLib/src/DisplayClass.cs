/*
 * Binds a COM display component into .NET as a creatable class whose extern stubs the runtime
 * forwards to the unmanaged object. Create and SetHwnd take target window handles carried in ints
 * through the OLE_HANDLE alias. Show toggles through enumBoolean, and two calls set a background
 * picture from a path or from a bitmap handle. The first three members return a short, while both
 * picture setters return enumErrorCodes.
 */
namespace AMP3DJLib {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// new DisplayClass() activates the COM class with this CLSID. No class interface is generated,
    /// so members are reached through IDisplay or Display. Flag 2 marks the class as creatable.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("39376D5D-CF54-46CD-8D0D-231EDA720211")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    public class DisplayClass : IDisplay, Display {
        
        /// <summary>
        /// DispIds in this class start at 8. The short result is returned as is, because
        /// PreserveSig stops HRESULT translation.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        public virtual extern short Create([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndTarget);
        
        /// <summary>
        /// bShow is an enumBoolean, so one member both shows and hides.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        public virtual extern short Show(enumBoolean bShow);
        
        /// <summary>
        /// Unlike Create, this also takes a player index, so a target window can be given per
        /// player.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        public virtual extern short SetHwnd(short nPlayer, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndTarget);
        
        /// <summary>
        /// strPathname is marshaled as a BSTR for the duration of the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        public virtual extern enumErrorCodes SetBackPictureFromFile([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// The bitmap arrives as an OLE_HANDLE int, and the stub does nothing about who frees it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        public virtual extern enumErrorCodes SetBackPictureFromHandle([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hBitmap);
    }
}
