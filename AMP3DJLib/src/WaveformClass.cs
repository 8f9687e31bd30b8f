/*
 * Declares a creatable COM class whose extern methods forward to a registered COM object that
 * draws and analyses waveforms for each player. The object is bound to a target window handle,
 * then shown, resized, recoloured and zoomed. It can analyse the whole sound, render a position
 * range to a bitmap file or a memory bitmap, set a background picture, and save or load peaks.
 * Every call takes nPlayer first, so one object serves several players independently. The colour,
 * zoom and update-resolution values are indexed COM properties, each exposed as a get_/set_ pair
 * sharing one DispId.
 */
namespace AMP3DJLib {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    [GuidAttribute("8E60218B-666E-4D2F-9066-66375F947530")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class WaveformClass : IWaveform, Waveform {
        
        /// <summary>
        /// hWndTarget is an OLE_HANDLE carried as a 32-bit int; SetHwnd takes the same kind of
        /// value to retarget an existing player.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes Create(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes Show(short nPlayer, enumBoolean bShow);
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes SetHwnd(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget);
        
        /// <summary>
        /// SpecialName plus the DispId shared with set_ColorLine marks these as the getter and
        /// setter of one indexed property. The OLE_COLOR value is carried as a uint.
        /// </summary>
        [DispId(5)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_ColorLine(short nPlayer);
        
        /// <summary>
        /// p1 is the value assigned to the property for nPlayer; the setter returns no code, so
        /// reading the getter back is the only confirmation available here.
        /// </summary>
        [DispId(5)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_ColorLine(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);
        
        [DispId(6)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_ColorBackground(short nPlayer);
        
        [DispId(6)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_ColorBackground(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);
        
        /// <summary>
        /// The zoom is a short, so only values in the short range can be set or returned.
        /// </summary>
        [DispId(7)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short get_ZoomPerc(short nPlayer);
        
        [DispId(7)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_ZoomPerc(short nPlayer, short p1);
        
        /// <summary>
        /// AnalyzeAbort, called with the same nPlayer, stops this analysis.
        /// </summary>
        [DispId(8)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes AnalyzeFullSound(short nPlayer, enumWaveformResolutions nResolution);
        
        /// <summary>
        /// Writes the nStartPos-to-nEndPos range as a bitmap of nBitmapWidth by nBitmapHeight to
        /// strPathname. CreateMemoryBitmapView takes the same range, size and type but returns an
        /// int instead of writing a file.
        /// </summary>
        [DispId(9)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes CreateFileBitmapView(short nPlayer, int nStartPos, int nEndPos, int nBitmapWidth, int nBitmapHeight, enumWaveformTypes nWaveformType, [MarshalAs(UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// The result is a bare int, not enumErrorCodes, so its meaning is set entirely by the COM
        /// object.
        /// </summary>
        [DispId(10)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int CreateMemoryBitmapView(short nPlayer, int nStartPos, int nEndPos, int nBitmapWidth, int nBitmapHeight, enumWaveformTypes nWaveformType);
        
        [DispId(11)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumWaveformUpdateRes get_UpdateResolution(short nPlayer);
        
        [DispId(11)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_UpdateResolution(short nPlayer, enumWaveformUpdateRes p1);
        
        /// <summary>
        /// Takes the same start and end positions as both bitmap view methods.
        /// </summary>
        [DispId(12)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetBitmapViewWidth(short nPlayer, int nStartPos, int nEndPos);
        
        [DispId(13)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes AnalyzeAbort(short nPlayer);
        
        /// <summary>
        /// The picture comes from a file path here and from a bitmap handle in
        /// SetBackPictureFromHandle.
        /// </summary>
        [DispId(14)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes SetBackPictureFromFile(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// hBitmap is an OLE_HANDLE carried as a 32-bit int, like the window handles above.
        /// </summary>
        [DispId(15)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes SetBackPictureFromHandle(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hBitmap);
        
        /// <summary>
        /// PeaksSave and PeaksLoad both take a BSTR path for the same nPlayer.
        /// </summary>
        [DispId(16)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes PeaksSave(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
        
        [DispId(17)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes PeaksLoad(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Takes the new width and height as plain ints for the given nPlayer.
        /// </summary>
        [DispId(18)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes Resize(short nPlayer, int nWidth, int nHeight);
    }
}
