/*
 * Exposes a COM manager of graphic bar windows as a creatable .NET class of extern stubs that the
 * runtime forwards to the unmanaged object. Create takes a parent window handle and a rectangle.
 * Its return value carries the same OLE_HANDLE alias as the hWndGraphicBar int that every other
 * member takes to name its bar. The remaining members move, show, destroy and refresh a bar, read
 * and write its range and current value, and get or set its graphical settings, either as a whole
 * or one enumGraphicBarsParams entry at a time as a string. Results come back as enumErrorCodes
 * values or raw returns, never as exceptions.
 */
namespace AMP3DJLib {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// new GraphicBarsManagerClass() activates the COM class registered under this CLSID. With
    /// ClassInterfaceType.None, callers use IGraphicBarsManager or GraphicBarsManager, and
    /// type-library flag 2 is FCanCreate.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("E83CE163-96D7-4C00-84C7-C9C1735FB01B")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    public class GraphicBarsManagerClass : IGraphicBarsManager, GraphicBarsManager {
        
        /// <summary>
        /// The return value is marked with the OLE_HANDLE alias, which matches the hWndGraphicBar
        /// parameter of every member below. PreserveSig hands it back unchanged.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")]
        public virtual extern int Create([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndParent, int nLeft, int nTop, int nWidth, int nHeight);
        
        /// <summary>
        /// hWndGraphicBar is a window handle carried in an int. The four ints give the new position
        /// and size.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern enumErrorCodes Move([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, int nLeft, int nTop, int nWidth, int nHeight);
        
        /// <summary>
        /// bShow is an enumBoolean, so one member both shows and hides a bar.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        public virtual extern enumErrorCodes Show([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, enumBoolean bShow);
        
        /// <summary>
        /// Nothing on the managed side tracks hWndGraphicBar. Whether the handle may be used again
        /// after this call depends on the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        public virtual extern enumErrorCodes Destroy([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar);
        
        /// <summary>
        /// This takes only the bar handle and returns an enumErrorCodes status.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        public virtual extern enumErrorCodes Refresh([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar);
        
        /// <summary>
        /// nMinValue and nMaxValue are ref ints, so they must be assigned before the call and
        /// receive what the component writes back. They have the same types as SetRange's
        /// parameters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        public virtual extern enumErrorCodes GetRange([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, ref int nMinValue, ref int nMaxValue);
        
        /// <summary>
        /// Both limits are passed by value as plain ints. Nothing on the managed side checks that
        /// nMinValue is below nMaxValue.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        public virtual extern enumErrorCodes SetRange([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, int nMinValue, int nMaxValue);
        
        /// <summary>
        /// nValue is passed by reference so the component can write the current value into the
        /// caller's variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        public virtual extern enumErrorCodes GetValue([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, ref int nValue);
        
        /// <summary>
        /// nValue is a plain int. Whether it is limited to the range set through SetRange is up to
        /// the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        public virtual extern enumErrorCodes SetValue([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, int nValue);
        
        /// <summary>
        /// pParamData is a bare int, so the runtime marshals no structure. The caller prepares
        /// whatever the component reads or fills, here and in SetGraphicalSettings below.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        public virtual extern enumErrorCodes GetGraphicalSettings([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, int pParamData);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        public virtual extern enumErrorCodes SetGraphicalSettings([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, int pParamData);
        
        /// <summary>
        /// The BSTR result is converted to a .NET string, and the returned BSTR is freed by the
        /// marshaler. nParam selects one enumGraphicBarsParams entry instead of the whole settings
        /// block.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetGraphicalSettingsParam([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, enumGraphicBarsParams nParam);
        
        /// <summary>
        /// strValue goes over as a BSTR, so each parameter value is passed as text whatever its
        /// kind. Parsing it is left to the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        public virtual extern enumErrorCodes SetGraphicalSettingsParam([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, enumGraphicBarsParams nParam, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strValue);
    }
}
