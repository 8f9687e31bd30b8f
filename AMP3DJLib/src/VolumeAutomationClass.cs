/*
 * Declares a creatable COM class whose methods are all runtime-provided externs, so each call goes
 * straight to the registered COM object. The calls manage named volume points for each player:
 * reset, load, save, add, remove, read and update settings, enable, walk, and check sliding. Every
 * method takes nPlayer first, so one object keeps separate point lists per player. Because of
 * PreserveSig, results arrive as enumErrorCodes, counts, names or flags instead of as thrown
 * exceptions, and callers must check them.
 */
namespace AMP3DJLib {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// This GUID is the CLSID the runtime uses to create the COM object when the class is
    /// constructed with new; FCanCreate and ComImport allow that construction.
    /// </summary>
    [GuidAttribute("49BCB596-B1E7-4ACF-969F-6C789B138837")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class VolumeAutomationClass : IVolumeAutomation, VolumeAutomation {
        
        /// <summary>
        /// DispId values are the dispatch identifiers the COM object answers to, so each must match
        /// its member on the object side.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes Reset(short nPlayer);
        
        /// <summary>
        /// Strings cross as BSTRs, and the path goes to the COM object exactly as given, with no
        /// managed-side check.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes Load(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes Save(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int PointGetCount(short nPlayer);
        
        /// <summary>
        /// After this call, strVolumePointName is the key that PointRemove, PointGetParams,
        /// PointSetParams, PointEnable and PointIsEnabled use. nDesignerUniqueId passes through
        /// unchanged, as it also does in PointSetParams.
        /// </summary>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes PointAdd(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strVolumePointName, float fPosition, float fVolumeLevel, enumVolumeCurves nCurveType, int nDesignerUniqueId);
        
        [DispId(6)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes PointRemove(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strVolumePointName);
        
        /// <summary>
        /// The three ref arguments go in and the COM object writes values back into them, so read
        /// them only after checking the returned code.
        /// </summary>
        [DispId(7)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes PointGetParams(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strVolumePointName, ref float fPosition, ref float fVolumeLevel, ref enumVolumeCurves nCurveType);
        
        [DispId(8)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes PointSetParams(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strVolumePointName, float fPosition, float fVolumeLevel, enumVolumeCurves nCurveType, int nDesignerUniqueId);
        
        /// <summary>
        /// Pairs with PointGetCount: take nIndex within the count it reports to get each point's
        /// name, then use that name with the methods keyed by name.
        /// </summary>
        [DispId(9)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string PointGetName(short nPlayer, int nIndex);
        
        [DispId(10)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes PointEnable(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strVolumePointName, enumBoolean bEnable);
        
        /// <summary>
        /// Reports through a plain bool instead of enumErrorCodes.
        /// </summary>
        [DispId(11)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool PointIsEnabled(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strVolumePointName);
        
        /// <summary>
        /// nIndexVolumePoint is an in/out argument: the caller's index goes in and the COM object
        /// can write a different one back into the same variable.
        /// </summary>
        [DispId(15)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes PointGetNext(short nPlayer, ref int nIndexVolumePoint);
        
        [DispId(16)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool IsSliding(short nPlayer);
    }
}
