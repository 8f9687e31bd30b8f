/*
 * Declares three IDispatch-based COM interfaces for visual displays drawn into host windows.
 * IGraphicBarsManager is handle-based: Create takes a parent window and a rectangle and returns an
 * OLE_HANDLE-typed int, and all of its other methods take such a value as hWndGraphicBar, so
 * Create must come first. IOscilloscope and ISpectrum are keyed by a short player number instead:
 * Create ties that player's display to a target window, SetHwnd retargets it, and colours, zoom
 * and similar settings are per-player properties exposed as get_ and set_ method pairs. Status
 * comes back as enumErrorCodes values or as the property value itself, never as a managed
 * exception from these declarations.
 */
namespace AMP3DJLib
{
  using System.Runtime.CompilerServices;
  using System.Runtime.InteropServices;
  
  
  /// <summary>
  /// InterfaceType(2) makes this an IDispatch interface called by DispId, as with the other two
  /// below; the Guid has to match the component's interface or the cast from the COM object fails.
  /// </summary>
  [Guid("E6120A38-BB81-4FB2-9DCF-B0436B9D20B7")]
  [TypeLibType(4096)]
  [InterfaceType(2)]
  [ComImport()]
  public interface IGraphicBarsManager
  {
    
    /// <summary>
    /// The return is typed OLE_HANDLE like the hWndGraphicBar argument of every other member here,
    /// so it is the value to keep and pass on; the rectangle is given as left, top, width, height,
    /// the same order Move uses.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: ComAliasName("stdole.OLE_HANDLE")]
    [DispId(1)]
    int Create([ComAliasName("stdole.OLE_HANDLE")] int hWndParent, int nLeft, int nTop, int nWidth, int nHeight);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(2)]
    AMP3DJLib.enumErrorCodes Move([ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, int nLeft, int nTop, int nWidth, int nHeight);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(3)]
    AMP3DJLib.enumErrorCodes Show([ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, AMP3DJLib.enumBoolean bShow);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(4)]
    AMP3DJLib.enumErrorCodes Destroy([ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(5)]
    AMP3DJLib.enumErrorCodes Refresh([ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar);
    
    /// <summary>
    /// Both bounds are written into the caller's ints through ref, while the returned code reports
    /// whether the call worked, so read that code before using nMinValue and nMaxValue.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(6)]
    AMP3DJLib.enumErrorCodes GetRange([ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, ref int nMinValue, ref int nMaxValue);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(7)]
    AMP3DJLib.enumErrorCodes SetRange([ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, int nMinValue, int nMaxValue);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(8)]
    AMP3DJLib.enumErrorCodes GetValue([ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, ref int nValue);
    
    /// <summary>
    /// SetRange and SetValue are separate calls and nothing on the managed side keeps nValue inside
    /// the range set earlier; any clamping or rejection happens in the component and shows up only
    /// in the returned code.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(9)]
    AMP3DJLib.enumErrorCodes SetValue([ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, int nValue);
    
    /// <summary>
    /// pParamData is a memory address carried as an int, as in the IVST info calls, so the
    /// marshaler copies no data behind it and the caller owns the block for both the get and the
    /// set call.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(10)]
    AMP3DJLib.enumErrorCodes GetGraphicalSettings([ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, int pParamData);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(11)]
    AMP3DJLib.enumErrorCodes SetGraphicalSettings([ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, int pParamData);
    
    /// <summary>
    /// Individual settings travel as text in both directions, selected by nParam, so the caller
    /// converts numbers or colours to and from strings; the returned BSTR becomes a managed string.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.BStr)]
    [DispId(12)]
    string GetGraphicalSettingsParam([ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, AMP3DJLib.enumGraphicBarsParams nParam);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(13)]
    AMP3DJLib.enumErrorCodes SetGraphicalSettingsParam([ComAliasName("stdole.OLE_HANDLE")] int hWndGraphicBar, AMP3DJLib.enumGraphicBarsParams nParam, [MarshalAs(UnmanagedType.BStr)] string strValue);
  }
  
  /// <summary>
  /// Every member takes nPlayer first, so one object serves several players, each with its own
  /// window, colours, line width and zoom.
  /// </summary>
  [Guid("A900495A-0BC5-4A95-A140-541EF867983C")]
  [TypeLibType(4096)]
  [InterfaceType(2)]
  [ComImport()]
  public interface IOscilloscope
  {
    
    /// <summary>
    /// Create binds the player's oscilloscope to hWndTarget, a window handle passed as a 32-bit
    /// int; SetHwnd takes the same arguments and moves an existing display to another window.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1)]
    AMP3DJLib.enumErrorCodes Create(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(2)]
    AMP3DJLib.enumErrorCodes Show(short nPlayer, AMP3DJLib.enumBoolean bShow);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(3)]
    AMP3DJLib.enumErrorCodes SetHwnd(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget);
    
    /// <summary>
    /// get_ColorLine and set_ColorLine share DispId 5 and carry SpecialName, making them the get
    /// and put halves of one property indexed by nPlayer; C# cannot declare such an indexed
    /// property, so they are called as methods. OLE_COLOR is a uint with red in the low byte, so
    /// pure red is 0x000000FF.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(5)]
    [return: ComAliasName("stdole.OLE_COLOR")]
    [SpecialName()]
    uint get_ColorLine(short nPlayer);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(5)]
    [SpecialName()]
    void set_ColorLine(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(6)]
    [return: ComAliasName("stdole.OLE_COLOR")]
    [SpecialName()]
    uint get_ColorBackground(short nPlayer);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(6)]
    [SpecialName()]
    void set_ColorBackground(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);
    
    /// <summary>
    /// LineWidth and ZoomPerc below are short properties per player, each get and set pair again
    /// sharing one DispId.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(7)]
    [SpecialName()]
    short get_LineWidth(short nPlayer);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(7)]
    [SpecialName()]
    void set_LineWidth(short nPlayer, short p1);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(8)]
    [SpecialName()]
    short get_ZoomPerc(short nPlayer);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(8)]
    [SpecialName()]
    void set_ZoomPerc(short nPlayer, short p1);
    
    /// <summary>
    /// A background picture can come from a file path sent as a BSTR or, in the next member, from a
    /// bitmap handle passed as a 32-bit OLE_HANDLE int.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(9)]
    AMP3DJLib.enumErrorCodes SetBackPictureFromFile(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(10)]
    AMP3DJLib.enumErrorCodes SetBackPictureFromHandle(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hBitmap);
    
    /// <summary>
    /// Resize takes only width and height, so the display's position is not changed by this call.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(11)]
    AMP3DJLib.enumErrorCodes Resize(short nPlayer, int nWidth, int nHeight);
  }
  
  /// <summary>
  /// Repeats the player-keyed Create, Show, SetHwnd, background colour, zoom, background picture
  /// and Resize members of IOscilloscope under its own DispIds, and adds peak display, band and
  /// peak colours, a band count and reading band values.
  /// </summary>
  [Guid("6DA4EC58-06CA-49DD-AECC-A24D3136569F")]
  [TypeLibType(4096)]
  [InterfaceType(2)]
  [ComImport()]
  public interface ISpectrum
  {
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1)]
    AMP3DJLib.enumErrorCodes Create(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(2)]
    AMP3DJLib.enumErrorCodes Show(short nPlayer, AMP3DJLib.enumBoolean bShow);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(3)]
    AMP3DJLib.enumErrorCodes SetHwnd(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget);
    
    /// <summary>
    /// HasPeaks uses enumBoolean rather than bool, so callers compare and pass that enum's members
    /// instead of true and false.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(5)]
    [SpecialName()]
    AMP3DJLib.enumBoolean get_HasPeaks(short nPlayer);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(5)]
    [SpecialName()]
    void set_HasPeaks(short nPlayer, AMP3DJLib.enumBoolean p1);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(6)]
    [return: ComAliasName("stdole.OLE_COLOR")]
    [SpecialName()]
    uint get_ColorBands(short nPlayer);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(6)]
    [SpecialName()]
    void set_ColorBands(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(7)]
    [return: ComAliasName("stdole.OLE_COLOR")]
    [SpecialName()]
    uint get_ColorPeaks(short nPlayer);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(7)]
    [SpecialName()]
    void set_ColorPeaks(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(8)]
    [return: ComAliasName("stdole.OLE_COLOR")]
    [SpecialName()]
    uint get_ColorBackground(short nPlayer);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(8)]
    [SpecialName()]
    void set_ColorBackground(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(9)]
    [SpecialName()]
    short get_ZoomPerc(short nPlayer);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(9)]
    [SpecialName()]
    void set_ZoomPerc(short nPlayer, short p1);
    
    /// <summary>
    /// tableValues is declared as a single ref short and nTableLength as a separate count; how many
    /// values come back and where they are written is decided by the COM side, with the status in
    /// the return.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(10)]
    AMP3DJLib.enumErrorCodes GetTable(short nPlayer, ref short tableValues, short nTableLength);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(11)]
    AMP3DJLib.enumErrorCodes SetBackPictureFromFile(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(12)]
    AMP3DJLib.enumErrorCodes SetBackPictureFromHandle(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hBitmap);
    
    /// <summary>
    /// The band count is a short per player, the same type as the nTableLength argument of
    /// GetTable.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(13)]
    AMP3DJLib.enumErrorCodes SetNumberOfBands(short nPlayer, short nBands);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(14)]
    AMP3DJLib.enumErrorCodes Resize(short nPlayer, int nWidth, int nHeight);
  }
}
