/*
 * Exposes a COM curve-designer component to .NET as a creatable class whose every method is an
 * extern stub; the runtime forwards each call to the unmanaged object and returns its result.
 * Create takes a parent window handle and a rectangle and returns an int. Every other member names
 * its target through an nDesignerUniqueId int. Each stub keeps the native signature, so failures
 * come back as enumErrorCodes values rather than as exceptions.
 */
namespace AMP3DJLib {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Writing new CurveDesignerClass() makes the runtime create the COM object registered under
    /// this CLSID. ClassInterfaceType.None means no class interface is generated, so callers reach
    /// the members through the interfaces named on the declaration. TypeLibType flag 2 is
    /// FCanCreate, which marks the coclass as creatable.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("E8CE539B-E390-46C4-93A9-67E16EFDC730")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    public class CurveDesignerClass : ICurveDesigner, CurveDesigner {
        
        /// <summary>
        /// With PreserveSig the native return value is passed straight back, and a failing HRESULT
        /// is not turned into an exception, so the caller must check the int result. hWndParent
        /// carries a window handle in an int through the OLE_HANDLE alias, and the four ints give
        /// the position and size.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        public virtual extern int Create([System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndParent, int nLeft, int nTop, int nWidth, int nHeight);
        
        /// <summary>
        /// DispId 2 is the number late-bound IDispatch callers use to reach this member. It has to
        /// stay matched to the component's own dispatch ids, or such calls land on the wrong
        /// method.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern enumErrorCodes Move(int nDesignerUniqueId, int nLeft, int nTop, int nWidth, int nHeight);
        
        /// <summary>
        /// bShow is the library's enumBoolean, not a .NET bool, so callers pass an enum member. It
        /// is marshaled as its integer value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        public virtual extern enumErrorCodes Show(int nDesignerUniqueId, enumBoolean bShow);
        
        /// <summary>
        /// Nothing on the managed side tracks nDesignerUniqueId. Whether the id may be used again
        /// after this call depends entirely on the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        public virtual extern enumErrorCodes Destroy(int nDesignerUniqueId);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        public virtual extern enumErrorCodes Refresh(int nDesignerUniqueId);
        
        /// <summary>
        /// pParamData is a plain int, so the runtime marshals no structure for it. Whatever the
        /// component reads or fills through it must be prepared by the caller, and the same holds
        /// for SetGraphicalSettings below.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        public virtual extern enumErrorCodes GetGraphicalSettings(int nDesignerUniqueId, int pParamData);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        public virtual extern enumErrorCodes SetGraphicalSettings(int nDesignerUniqueId, int pParamData);
        
        /// <summary>
        /// strPathname is marshaled as a BSTR, which the runtime allocates for the call and frees
        /// afterwards. nMode goes over as the integer value of its enumBitmapModes member.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        public virtual extern enumErrorCodes SetBackPictureFromFile(int nDesignerUniqueId, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, enumBitmapModes nMode);
        
        /// <summary>
        /// This works like the file variant but takes an existing bitmap as an OLE_HANDLE int. The
        /// stub does nothing to the bitmap's lifetime.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        public virtual extern enumErrorCodes SetBackPictureFromHandle(int nDesignerUniqueId, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hBitmap, enumBitmapModes nMode);
        
        /// <summary>
        /// nCurveType is passed as the integer value of an enumVolumeCurves member. It is not
        /// checked on the managed side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        public virtual extern enumErrorCodes DisplayCurveType(int nDesignerUniqueId, enumVolumeCurves nCurveType);
        
        /// <summary>
        /// The four ref shorts are passed by reference, so the component can write coordinates back
        /// into the caller's variables. C# requires ref arguments to be assigned before the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        public virtual extern enumErrorCodes GetPoints(int nDesignerUniqueId, ref short nLeftX, ref short nLeftY, ref short nRightX, ref short nRightY);
        
        /// <summary>
        /// This takes the same four values by value, so a GetPoints result can be passed straight
        /// back here. Each coordinate is a 16-bit short, which limits it to -32768..32767.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        public virtual extern enumErrorCodes SetPoints(int nDesignerUniqueId, short nLeftX, short nLeftY, short nRightX, short nRightY);
    }
}
