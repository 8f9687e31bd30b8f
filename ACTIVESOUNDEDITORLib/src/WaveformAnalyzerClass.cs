/*
 * Declares the managed binding to a COM automation object: the IWaveformAnalyzer dispatch
 * interface and the creatable WaveformAnalyzerClass that implements it. No member has a managed
 * body. Each is extern with InternalCall, so the runtime forwards the call to the COM object
 * through IDispatch::Invoke, selecting the member by its DispId. The class repeats every interface
 * member with the same DispId, so a call through either the class or the interface reaches the
 * same dispatch member. Most members report status as an enumErrorCodes return value, and further
 * results come back through ref parameters.
 */
namespace ACTIVESOUNDEDITORLib {
    /// <summary>
    /// ComImport with this Guid makes the runtime treat the interface as an existing COM interface
    /// with that IID. A cast of the COM object to it depends on the object answering QueryInterface
    /// for the IID. InterfaceIsIDispatch means calls go through Invoke by DispId rather than
    /// through a vtable. The order of members here therefore carries no meaning, but each DispId
    /// must match the component's numbering, or the call reaches a different member.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("E9AB728D-3C35-4704-8C09-60F81DBD5F0A")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IWaveformAnalyzer {
        /// <summary>
        /// hWndParent travels as a plain 32-bit int under the stdole.OLE_HANDLE alias, so a managed
        /// caller holding an IntPtr window handle must convert it to int before the call. The four
        /// geometry values are passed by value, and the outcome comes back only as the
        /// enumErrorCodes return.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        ACTIVESOUNDEDITORLib.enumErrorCodes Create([System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hWndParent, int nLeft, int nTop, int nWidth, int nHeight);

        /// <summary>
        /// Takes the same four geometry ints as Create but no parent handle, so the value passed to
        /// Create as hWndParent cannot be changed through this call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        ACTIVESOUNDEDITORLib.enumErrorCodes Move(int nLeft, int nTop, int nWidth, int nHeight);

        /// <summary>
        /// enumBoolean is a library enum, not System.Boolean, so callers pass its members. Under
        /// dispatch an enum argument is sent as an integer inside the VARIANT, and any integer the
        /// enum can hold is accepted by the signature.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        ACTIVESOUNDEDITORLib.enumErrorCodes Show(ACTIVESOUNDEDITORLib.enumBoolean bShow);

        /// <summary>
        /// Takes no arguments, so its only result is the returned status. It is an ordinary
        /// dispatch call and does not release the runtime callable wrapper. That still takes
        /// Marshal.ReleaseComObject or garbage collection.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        ACTIVESOUNDEDITORLib.enumErrorCodes Destroy();

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        ACTIVESOUNDEDITORLib.enumErrorCodes Refresh();

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        ACTIVESOUNDEDITORLib.enumErrorCodes AnalyzeFullSound();

        /// <summary>
        /// strPathname is marshalled as a BSTR: the marshaler builds a native copy for the call and
        /// frees it afterwards, and a null string goes across as a null BSTR. The first five
        /// parameters match CreateMemoryBitmapView, but this variant returns an enumErrorCodes
        /// status.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        ACTIVESOUNDEDITORLib.enumErrorCodes CreateFileBitmapView(int nStartPos, int nEndPos, int nBitmapWidth, int nBitmapHeight, ACTIVESOUNDEDITORLib.enumWaveformTypes nWaveformType, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

        /// <summary>
        /// Unlike the file variant, this returns a plain int rather than enumErrorCodes. The value
        /// has no status typing on the managed side, and comparing it with enumErrorCodes members
        /// needs an explicit cast.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        int CreateMemoryBitmapView(int nStartPos, int nEndPos, int nBitmapWidth, int nBitmapHeight, ACTIVESOUNDEDITORLib.enumWaveformTypes nWaveformType);

        /// <summary>
        /// Takes the same nStartPos and nEndPos pair as the two bitmap view calls and returns the
        /// int itself, so no separate status comes back from this member.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        int GetBitmapViewWidth(int nStartPos, int nEndPos);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        ACTIVESOUNDEDITORLib.enumErrorCodes FreeMemory();

        /// <summary>
        /// Both ints are passed by reference, which dispatch sends as by-reference VARIANTs, so the
        /// component can overwrite them. C# requires them to be definitely assigned first, for
        /// example int b = 0, e = 0; GetDisplayRange(ref b, ref e). After the call they hold
        /// whatever the component wrote.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        ACTIVESOUNDEDITORLib.enumErrorCodes GetDisplayRange(ref int nBeginPosInMs, ref int nEndPosInMs);

        /// <summary>
        /// By-value counterpart of GetDisplayRange with the same parameter names and order, so a
        /// pair read there can be passed back here unchanged.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        ACTIVESOUNDEDITORLib.enumErrorCodes SetDisplayRange(int nBeginPosInMs, int nEndPosInMs);

        /// <summary>
        /// Three values come back by reference: the enumBoolean flag and two ints. All three must
        /// be declared and assigned before the call, even though only their values after the call
        /// are of use.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        ACTIVESOUNDEDITORLib.enumErrorCodes GetSelection(ref ACTIVESOUNDEDITORLib.enumBoolean bSelectionAvailable, ref int nBeginPosInMs, ref int nEndPosInMs);

        /// <summary>
        /// Takes GetSelection's three values in the same order but by value, so a selection read
        /// there can be handed back here as it was read.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        ACTIVESOUNDEDITORLib.enumErrorCodes SetSelection(ACTIVESOUNDEDITORLib.enumBoolean bSelectionAvailable, int nBeginPosInMs, int nEndPosInMs);

        /// <summary>
        /// Two ints come back by reference. If a caller divides nWidthInMs by nWidthInPixels, for
        /// example 10000 / 500 = 20, it must first check that nWidthInPixels is not zero. Nothing
        /// in the signature bounds it, and integer division by zero throws DivideByZeroException.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        ACTIVESOUNDEDITORLib.enumErrorCodes GetDisplayWidth(ref int nWidthInMs, ref int nWidthInPixels);

        /// <summary>
        /// nPixels is a signed int, so negative values are representable. The signature puts no
        /// restriction on sign or size.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        ACTIVESOUNDEDITORLib.enumErrorCodes Scroll(int nPixels);

        /// <summary>
        /// The single enumBoolean argument is the caller's only input. The range used comes from
        /// the component's own state, not from this call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        ACTIVESOUNDEDITORLib.enumErrorCodes ZoomToSelection(ACTIVESOUNDEDITORLib.enumBoolean bRemoveSelectionAfterZoom);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        ACTIVESOUNDEDITORLib.enumErrorCodes ZoomToFullSound();

        /// <summary>
        /// ZoomIn and ZoomOut take no step argument, so a caller cannot choose the amount of zoom
        /// through these signatures.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        ACTIVESOUNDEDITORLib.enumErrorCodes ZoomIn();

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        ACTIVESOUNDEDITORLib.enumErrorCodes ZoomOut();

        /// <summary>
        /// Both cursor handles are 32-bit ints under the OLE_HANDLE alias, as with Create's
        /// hWndParent, so IntPtr cursor handles need the same conversion to int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        ACTIVESOUNDEDITORLib.enumErrorCodes SetTrackerCursors(ACTIVESOUNDEDITORLib.enumTrackerCursorModes nCursorMode, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hCursorResize, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hCursorPan);

        /// <summary>
        /// FHidden only hides the member from type library browsers. It is still callable through
        /// this interface. pParamData is a plain int passed by value, and no structure is
        /// marshalled on the managed side.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        ACTIVESOUNDEDITORLib.enumErrorCodes GetGraphicalSettings(int pParamData);

        /// <summary>
        /// Same shape as GetGraphicalSettings: one plain int in, status out, and hidden from
        /// browsers but still callable.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        ACTIVESOUNDEDITORLib.enumErrorCodes SetGraphicalSettings(int pParamData);

        /// <summary>
        /// Takes no arguments and returns only a status, like AnalyzeFullSound at DispId 6.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        ACTIVESOUNDEDITORLib.enumErrorCodes AnalyzeAbort();

        /// <summary>
        /// Takes enumBoolean, whereas VerticalLineMouseMoveEnable at DispId 40 takes a short, so
        /// the two enable calls need different argument types.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(25)]
        ACTIVESOUNDEDITORLib.enumErrorCodes MouseSelectionEnable(ACTIVESOUNDEDITORLib.enumBoolean bEnable);

        /// <summary>
        /// nUniqueId and nWidth are 16-bit shorts, so each ranges from -32768 to 32767. The same
        /// short id parameter appears in Remove, GetPosition, SetPosition and Show, so a caller
        /// keeps the value passed here to pass to those calls. color is an OLE_COLOR uint.
        /// System.Drawing.ColorTranslator.ToOle returns an int that needs a cast, for example
        /// (uint)ColorTranslator.ToOle(Color.Red) gives 255.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(26)]
        ACTIVESOUNDEDITORLib.enumErrorCodes VerticalLineAdd(short nUniqueId, int nPosition, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint color, ACTIVESOUNDEDITORLib.enumWaveformLineModes nMode, short nWidth);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(27)]
        ACTIVESOUNDEDITORLib.enumErrorCodes VerticalLineRemove(short nUniqueId);

        /// <summary>
        /// Returns the position int itself rather than a status, so this member has no
        /// enumErrorCodes result to check.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        int VerticalLineGetPosition(short nUniqueId);

        /// <summary>
        /// nPosition is an int, like nPosition in VerticalLineAdd, and the line is picked by the
        /// same short id.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(29)]
        ACTIVESOUNDEDITORLib.enumErrorCodes VerticalLineSetPosition(short nUniqueId, int nPosition);

        /// <summary>
        /// Picks the line by its short id and takes an enumBoolean, as Show does for the whole
        /// view.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(30)]
        ACTIVESOUNDEDITORLib.enumErrorCodes VerticalLineShow(short nUniqueId, ACTIVESOUNDEDITORLib.enumBoolean bShow);

        /// <summary>
        /// The path is marshalled as a temporary BSTR, as in CreateFileBitmapView. nMode uses the
        /// same enumBitmapModes type as SetBackPictureFromHandle.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(31)]
        ACTIVESOUNDEDITORLib.enumErrorCodes SetBackPictureFromFile([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, ACTIVESOUNDEDITORLib.enumBitmapModes nMode);

        /// <summary>
        /// hBitmap is a 32-bit int under OLE_HANDLE, so an IntPtr bitmap handle must be converted
        /// to int. nMode matches the file variant.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(32)]
        ACTIVESOUNDEDITORLib.enumErrorCodes SetBackPictureFromHandle([System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hBitmap, ACTIVESOUNDEDITORLib.enumBitmapModes nMode);

        /// <summary>
        /// The returned BSTR is converted to a managed string, and the marshaler frees the native
        /// copy. A null BSTR becomes null, so callers should allow for a null result. No status
        /// comes back from this member.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(33)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetGraphicalSettingsParam(ACTIVESOUNDEDITORLib.enumWaveformAnalyzerParams nParam);

        /// <summary>
        /// Pairs with GetGraphicalSettingsParam through the same enumWaveformAnalyzerParams key.
        /// Values travel as strings both ways, so a value read there can be written back here
        /// unchanged, and any conversion to numbers is the caller's job.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(34)]
        ACTIVESOUNDEDITORLib.enumErrorCodes SetGraphicalSettingsParam(ACTIVESOUNDEDITORLib.enumWaveformAnalyzerParams nParam, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strValue);

        /// <summary>
        /// Returns void, so this member gives no status at all. nZoomPercentage is a short, limited
        /// to -32768 to 32767. Like the other FHidden members, it is hidden only from browsers.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(35)]
        void SetVerticalZoomFactor(short nZoomPercentage);

        /// <summary>
        /// Same single plain-int shape as GetGraphicalSettings, but it is not marked FHidden, so
        /// browsers list it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(36)]
        ACTIVESOUNDEDITORLib.enumErrorCodes GetGraphicalSettings2(int pParamData);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(37)]
        ACTIVESOUNDEDITORLib.enumErrorCodes SetGraphicalSettings2(int pParamData);

        /// <summary>
        /// Two selectors go in by value: the enum and the short nIdSecondary. Four ints come back
        /// by reference, and all four must be assigned before the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(38)]
        ACTIVESOUNDEDITORLib.enumErrorCodes GetRectangle(ACTIVESOUNDEDITORLib.enumWaveAnalyzerRectangles nIdRectangle, short nIdSecondary, ref int nLeft, ref int nTop, ref int nWidth, ref int nHeight);

        /// <summary>
        /// The two peak values are single-precision floats passed by reference, so they must be
        /// assigned before the call. nWaveformType uses the same enumWaveformTypes as the bitmap
        /// view calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(39)]
        ACTIVESOUNDEDITORLib.enumErrorCodes GetMinMaxPeakLevelsForRange(int nBeginPosInMs, int nEndPosInMs, ref float fPeakMin, ref float fPeakMax, ACTIVESOUNDEDITORLib.enumWaveformTypes nWaveformType);

        /// <summary>
        /// Takes a short rather than enumBoolean, so a caller passes a numeric value and gets no
        /// enum typing for it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(40)]
        ACTIVESOUNDEDITORLib.enumErrorCodes VerticalLineMouseMoveEnable(short bEnable);
    }

    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("6446A810-3F66-41FA-9559-446C208C9ABD")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class WaveformAnalyzerClass : IWaveformAnalyzer, WaveformAnalyzer {
        
        /// <summary>
        /// virtual extern with InternalCall means there is no managed body, and the runtime routes
        /// the call to the COM object. This member implements IWaveformAnalyzer.Create implicitly
        /// by matching signature, and its DispId of 1 must stay equal to the interface's.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes Create([System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hWndParent, int nLeft, int nTop, int nWidth, int nHeight);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes Move(int nLeft, int nTop, int nWidth, int nHeight);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes Show(ACTIVESOUNDEDITORLib.enumBoolean bShow);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes Destroy();

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes Refresh();

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes AnalyzeFullSound();

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes CreateFileBitmapView(int nStartPos, int nEndPos, int nBitmapWidth, int nBitmapHeight, ACTIVESOUNDEDITORLib.enumWaveformTypes nWaveformType, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

        /// <summary>
        /// Calling through a WaveformAnalyzerClass reference or through an IWaveformAnalyzer
        /// reference reaches the same DispId 8. The int result has the same lack of status typing
        /// either way.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        public virtual extern int CreateMemoryBitmapView(int nStartPos, int nEndPos, int nBitmapWidth, int nBitmapHeight, ACTIVESOUNDEDITORLib.enumWaveformTypes nWaveformType);

        /// <summary>
        /// Same DispId 9 as the interface member, so both routes give the same int for the same
        /// pair of positions.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        public virtual extern int GetBitmapViewWidth(int nStartPos, int nEndPos);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes FreeMemory();

        /// <summary>
        /// The ref arguments behave as on the interface: by-reference VARIANTs that the component
        /// may overwrite, and they must be assigned first.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes GetDisplayRange(ref int nBeginPosInMs, ref int nEndPosInMs);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes SetDisplayRange(int nBeginPosInMs, int nEndPosInMs);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes GetSelection(ref ACTIVESOUNDEDITORLib.enumBoolean bSelectionAvailable, ref int nBeginPosInMs, ref int nEndPosInMs);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes SetSelection(ACTIVESOUNDEDITORLib.enumBoolean bSelectionAvailable, int nBeginPosInMs, int nEndPosInMs);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes GetDisplayWidth(ref int nWidthInMs, ref int nWidthInPixels);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes Scroll(int nPixels);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes ZoomToSelection(ACTIVESOUNDEDITORLib.enumBoolean bRemoveSelectionAfterZoom);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes ZoomToFullSound();

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes ZoomIn();

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes ZoomOut();

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes SetTrackerCursors(ACTIVESOUNDEDITORLib.enumTrackerCursorModes nCursorMode, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hCursorResize, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hCursorPan);

        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes GetGraphicalSettings(int pParamData);

        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes SetGraphicalSettings(int pParamData);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes AnalyzeAbort();

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(25)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes MouseSelectionEnable(ACTIVESOUNDEDITORLib.enumBoolean bEnable);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(26)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VerticalLineAdd(short nUniqueId, int nPosition, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint color, ACTIVESOUNDEDITORLib.enumWaveformLineModes nMode, short nWidth);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(27)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VerticalLineRemove(short nUniqueId);

        /// <summary>
        /// Returns the position int directly, as on the interface, with no status.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        public virtual extern int VerticalLineGetPosition(short nUniqueId);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(29)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VerticalLineSetPosition(short nUniqueId, int nPosition);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(30)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VerticalLineShow(short nUniqueId, ACTIVESOUNDEDITORLib.enumBoolean bShow);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(31)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes SetBackPictureFromFile([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, ACTIVESOUNDEDITORLib.enumBitmapModes nMode);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(32)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes SetBackPictureFromHandle([System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hBitmap, ACTIVESOUNDEDITORLib.enumBitmapModes nMode);

        /// <summary>
        /// The BSTR return is converted and freed by the marshaler exactly as on the interface
        /// member. Either route can yield null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(33)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetGraphicalSettingsParam(ACTIVESOUNDEDITORLib.enumWaveformAnalyzerParams nParam);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(34)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes SetGraphicalSettingsParam(ACTIVESOUNDEDITORLib.enumWaveformAnalyzerParams nParam, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strValue);

        /// <summary>
        /// Kept with FHidden and a void return to match DispId 35 on the interface.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(35)]
        public virtual extern void SetVerticalZoomFactor(short nZoomPercentage);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(36)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes GetGraphicalSettings2(int pParamData);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(37)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes SetGraphicalSettings2(int pParamData);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(38)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes GetRectangle(ACTIVESOUNDEDITORLib.enumWaveAnalyzerRectangles nIdRectangle, short nIdSecondary, ref int nLeft, ref int nTop, ref int nWidth, ref int nHeight);

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(39)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes GetMinMaxPeakLevelsForRange(int nBeginPosInMs, int nEndPosInMs, ref float fPeakMin, ref float fPeakMax, ACTIVESOUNDEDITORLib.enumWaveformTypes nWaveformType);

        /// <summary>
        /// Mirrors the interface's short parameter at DispId 40, so a caller through the class also
        /// passes a short rather than enumBoolean.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(40)]
        public virtual extern ACTIVESOUNDEDITORLib.enumErrorCodes VerticalLineMouseMoveEnable(short bEnable);
    }
}
