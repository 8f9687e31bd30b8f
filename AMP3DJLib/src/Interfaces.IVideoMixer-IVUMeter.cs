/*
 * Declares two COM dispatch interfaces, IVideoMixer and IVUMeter, through which managed code
 * drives a native component. Neither interface has a managed body, so the runtime forwards every
 * call to the COM object by its DispId. IVideoMixer addresses a mixer by an int id and controls
 * its window placement, each player's rectangle, alpha and z-order, and an on-screen-display layer
 * of picture, bitmap, text and rectangle items addressed by item ids. IVUMeter addresses each
 * meter by a short player number, attaches it to a target window and exposes its appearance as
 * get/put property pairs. Most members return an enumErrorCodes status directly, and callers must
 * inspect that value.
 */
namespace AMP3DJLib
{

    /// <summary>
    /// The GUID names this dispatch interface to COM, and InterfaceIsIDispatch routes each call
    /// through IDispatch::Invoke using the member's DispId. Binding therefore depends on the GUID
    /// and on every DispId value, not on the order in which members are declared. PreserveSig on
    /// each member keeps the declared return type as the value handed back to the caller.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("F0BED116-C0D5-4D01-A59B-27C81F08A553")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IVideoMixer
    {
        /// <summary>
        /// Create is the only member here without an nMixerUniqueId parameter, so it must run
        /// before any call that addresses a mixer. It returns a plain int rather than
        /// enumErrorCodes. The parent window travels as a 32-bit int under the OLE_HANDLE alias. In
        /// its RGB form an OLE_COLOR is laid out as 0x00BBGGRR, so pure red is 0x000000FF and pure
        /// blue is 0x00FF0000.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        int Create([System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hWndParent, int nLeft, int nTop, int nWidth, int nHeight, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint ColorBackground);

        /// <summary>
        /// Uses the same integer layout as Create: a left/top origin plus a width and height, not
        /// right and bottom edges.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes Move(int nMixerUniqueId, int nLeft, int nTop, int nWidth, int nHeight);

        /// <summary>
        /// The flag is the library's enumBoolean, not a .NET bool, so callers pass one of its
        /// values.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes Show(int nMixerUniqueId, AMP3DJLib.enumBoolean bShow);

        /// <summary>
        /// Takes the same OLE_COLOR encoding as the background argument of Create.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes BackgroundColorSet(int nMixerUniqueId, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint ColorBackground);

        /// <summary>
        /// Reset and Destroy take only the mixer id and report their outcome solely through the
        /// returned enumErrorCodes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes Reset(int nMixerUniqueId);

        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes Destroy(int nMixerUniqueId);

        /// <summary>
        /// Takes two independent enumBoolean flags: one turns the OSD layer on or off, the other
        /// governs zooming of its contents on resize. OSDIsEnabled reads back the first flag as a
        /// .NET bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDEnable(int nMixerUniqueId, AMP3DJLib.enumBoolean bEnable, AMP3DJLib.enumBoolean bZoomContentsOnResize);

        /// <summary>
        /// The bitmap arrives as a 32-bit int handle. OSDBackgroundPictureFileSet is the path-based
        /// counterpart and takes the same aspect-ratio flag.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDBackgroundBitmapSet(int nMixerUniqueId, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hBitmap, AMP3DJLib.enumBoolean bKeepAspectRatio);

        /// <summary>
        /// The key colour uses the same OLE_COLOR encoding as the other colour arguments.
        /// OSDKeyColorGet returns it as a raw uint.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDKeyColorSet(int nMixerUniqueId, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint colorKey);

        /// <summary>
        /// The four outputs are ref rather than out, so C# requires the caller to assign each
        /// variable before the call. They describe edges, not a size: a left of 0.25 and a right of
        /// 0.75 mean a width of 0.75 - 0.25 = 0.5.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes PlayerNormalizedRectGet(int nMixerUniqueId, short nPlayer, ref float fLeft, ref float fTop, ref float fRight, ref float fBottom);

        /// <summary>
        /// The argument order is left, top, right, bottom, matching the getter, so values read back
        /// can be passed straight in again.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes PlayerNormalizedRectSet(int nMixerUniqueId, short nPlayer, float fLeft, float fTop, float fRight, float fBottom);

        /// <summary>
        /// Player alpha is an int here and in PlayerAlphaSet, while OSD item alpha uses short.
        /// Callers must not swap the two variable types, because a ref parameter requires the exact
        /// type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes PlayerAlphaGet(int nMixerUniqueId, short nPlayer, ref int nAlpha);

        [System.Runtime.InteropServices.DispIdAttribute(13)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes PlayerAlphaSet(int nMixerUniqueId, short nPlayer, int nAlpha);

        /// <summary>
        /// Z-order is read back through a ref int. The variable must be initialised before the
        /// call, and the status comes back separately as the return value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes PlayerZOrderGet(int nMixerUniqueId, short nPlayer, ref int nZOrder);

        [System.Runtime.InteropServices.DispIdAttribute(15)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes PlayerZOrderSet(int nMixerUniqueId, short nPlayer, int nZOrder);

        /// <summary>
        /// Takes no rectangle at all, so the placement is chosen on the native side.
        /// PlayerNormalizedRectGet afterwards reports the player's rectangle.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes PlayerNormalizedRectSetIdeal(int nMixerUniqueId, short nPlayer);

        /// <summary>
        /// Returns a .NET bool instead of enumBoolean, unlike the flag that OSDEnable accepts. No
        /// status code is available from this call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        bool OSDIsEnabled(int nMixerUniqueId);

        /// <summary>
        /// The return value is the colour itself, so this getter has no separate enumErrorCodes
        /// channel.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint OSDKeyColorGet(int nMixerUniqueId);

        /// <summary>
        /// Returns an int rather than a status. The item-level members that follow all take an int
        /// nItemUniqueId to pick an item. The position is a float pair, alpha is a short, z-order
        /// is an int, and bShow sets the initial visibility.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        int OSDItemPictureFileAdd(int nMixerUniqueId, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, float fLeftPos, float fTopPos, short nAlpha, int nZOrder, AMP3DJLib.enumBoolean bShow);

        /// <summary>
        /// Same argument layout as the picture-file variant, with a 32-bit int bitmap handle in
        /// place of a BSTR path.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        int OSDItemBitmapAdd(int nMixerUniqueId, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hBitmap, float fLeftPos, float fTopPos, short nAlpha, int nZOrder, AMP3DJLib.enumBoolean bShow);

        /// <summary>
        /// Besides the shared position, alpha, z-order and visibility arguments, takes font data as
        /// an int and a BSTR face name, an OLE_COLOR text colour, and an enumTextAlignment.
        /// OSDItemTextChange accepts the same trailing group in the same order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        int OSDItemTextAdd(int nMixerUniqueId, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strText, float fLeftPos, float fTopPos, short nAlpha, int nZOrder, AMP3DJLib.enumBoolean bShow, int pLogFont, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strFacename, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint color, AMP3DJLib.enumTextAlignment nAlignment);

        /// <summary>
        /// Takes the mixer id and the item id, because item ids are always passed together with the
        /// mixer they belong to.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDItemRemove(int nMixerUniqueId, int nItemUniqueId);

        /// <summary>
        /// The change members take only content arguments. Position, visibility, z-order and alpha
        /// each have their own item-level calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDItemPictureFileChange(int nMixerUniqueId, int nItemUniqueId, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

        /// <summary>
        /// Replaces the bitmap of an existing item. The handle uses the same 32-bit int form as
        /// OSDItemBitmapAdd.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDItemBitmapChange(int nMixerUniqueId, int nItemUniqueId, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hBitmap);

        /// <summary>
        /// Repeats the text, font, colour and alignment group of OSDItemTextAdd, so all of it must
        /// be supplied even when only the text changes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(25)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDItemTextChange(int nMixerUniqueId, int nItemUniqueId, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strText, int pLogFont, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strFacename, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint color, AMP3DJLib.enumTextAlignment nAlignment);

        /// <summary>
        /// Takes the same float left/top pair that the Add members accept as position.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(26)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDItemMove(int nMixerUniqueId, int nItemUniqueId, float fLeftPos, float fTopPos);

        /// <summary>
        /// Toggles an item's visibility with enumBoolean, matching the bShow argument given at
        /// creation.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(27)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDItemShow(int nMixerUniqueId, int nItemUniqueId, AMP3DJLib.enumBoolean bShow);

        /// <summary>
        /// Item z-order is an int, the same type the Add members take. The getter fills an
        /// initialised ref variable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDItemZOrderGet(int nMixerUniqueId, int nItemUniqueId, ref int nZOrder);

        [System.Runtime.InteropServices.DispIdAttribute(29)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDItemZOrderSet(int nMixerUniqueId, int nItemUniqueId, int nZOrder);

        /// <summary>
        /// Item alpha is a short here and in OSDItemAlphaSet, matching the nAlpha of the Add
        /// members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(30)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDItemAlphaGet(int nMixerUniqueId, int nItemUniqueId, ref short nAlpha);

        [System.Runtime.InteropServices.DispIdAttribute(31)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDItemAlphaSet(int nMixerUniqueId, int nItemUniqueId, short nAlpha);

        /// <summary>
        /// The answer comes back through the ref enumBoolean, and the return value carries only the
        /// status of the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(32)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDItemIsOnVisibleArea(int nMixerUniqueId, int nItemUniqueId, ref AMP3DJLib.enumBoolean bIsVisible);

        /// <summary>
        /// The OSD area uses the same four-edge ref layout as the player rectangles, so the same
        /// rule applies: initialise the variables first and take width as fRight - fLeft.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(33)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDNormalizedRectGet(int nMixerUniqueId, ref float fLeft, ref float fTop, ref float fRight, ref float fBottom);

        [System.Runtime.InteropServices.DispIdAttribute(34)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDNormalizedRectSet(int nMixerUniqueId, float fLeft, float fTop, float fRight, float fBottom);

        /// <summary>
        /// Unlike the normalized-rect members, this takes a width and height rather than right and
        /// bottom edges. It returns an int, like the other Add members. The fill colour comes last,
        /// after the visibility flag.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(35)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        int OSDItemRectangleAdd(int nMixerUniqueId, float fLeftPos, float fTopPos, float fWidth, float fHeight, short nAlpha, int nZOrder, AMP3DJLib.enumBoolean bShow, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint color);

        /// <summary>
        /// Repeats the width/height form of OSDItemRectangleAdd together with the colour.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(36)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDItemRectangleChange(int nMixerUniqueId, int nItemUniqueId, float fLeftPos, float fTopPos, float fWidth, float fHeight, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint color);

        /// <summary>
        /// Reports the item's area in the four-edge form, even for rectangle items created from a
        /// width and height.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(37)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDItemNormalizedRectGet(int nMixerUniqueId, int nItemUniqueId, ref float fLeft, ref float fTop, ref float fRight, ref float fBottom);

        /// <summary>
        /// The path is passed as a BSTR, and the same keep-aspect-ratio flag as
        /// OSDBackgroundBitmapSet applies.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(38)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDBackgroundPictureFileSet(int nMixerUniqueId, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, AMP3DJLib.enumBoolean bKeepAspectRatio);

        /// <summary>
        /// Offsets are whole pixels as ints, whereas item positions elsewhere in this interface are
        /// floats.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(39)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDItemScrollByPixels(int nMixerUniqueId, int nItemUniqueId, int xOffset, int yOffset);

        /// <summary>
        /// Takes enumRectAlignment, a different enum from the enumTextAlignment given when a text
        /// item is created or changed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(40)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes OSDItemChangeAlignment(int nMixerUniqueId, int nItemUniqueId, AMP3DJLib.enumRectAlignment nAlignment);
    }

    /// <summary>
    /// This dispatch interface has its own GUID, so it binds separately from IVideoMixer even
    /// though both are dispatch interfaces of the same library.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("2BC98785-78CE-47FD-943E-3BD0890AFABE")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IVUMeter
    {
        /// <summary>
        /// Meters are keyed by nPlayer instead of a returned id, so Create returns only a status.
        /// The target window is a 32-bit int handle.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes Create(short nPlayer, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hWndTarget);

        /// <summary>
        /// Every IVUMeter member takes the short player number first, so that number picks which
        /// meter a call affects.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes Show(short nPlayer, AMP3DJLib.enumBoolean bShow);

        /// <summary>
        /// Takes the window handle in the same form as Create and reports the result as
        /// enumErrorCodes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes SetHwnd(short nPlayer, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hWndTarget);

        /// <summary>
        /// The setter and getter share DispId 4 and carry SpecialName, which makes them the put and
        /// get halves of one dispatch property. The setter takes a plain short while the getter
        /// returns enumVuBandsMode, so a caller casts the enum to short when writing. The put
        /// accessors return void, so no status comes back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        void set_BandType(short nPlayer, short p1);

        /// <summary>
        /// Reads the property written by set_BandType through the same DispId 4.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumVuBandsMode get_BandType(short nPlayer);

        /// <summary>
        /// Bands colour is a put/get pair on DispId 6, using OLE_COLOR as a raw uint in both
        /// directions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        void set_ColorBands(short nPlayer, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint p1);

        /// <summary>
        /// Returns the colour itself, so there is no status alongside it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_ColorBands(short nPlayer);

        /// <summary>
        /// Peaks colour is a put/get pair on DispId 7, with the same uint OLE_COLOR encoding as the
        /// bands colour.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        void set_ColorPeaks(short nPlayer, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint p1);

        /// <summary>
        /// Reads the peaks colour back as a raw uint through DispId 7.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_ColorPeaks(short nPlayer);

        /// <summary>
        /// Background colour is a put/get pair on DispId 8.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        void set_ColorBackground(short nPlayer, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint p1);

        /// <summary>
        /// Reads the background colour back as a raw uint through DispId 8.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_ColorBackground(short nPlayer);

        /// <summary>
        /// Zoom is a put/get pair on DispId 9, and its value is a short in both directions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        void set_ZoomPerc(short nPlayer, short p1);

        /// <summary>
        /// Reads the zoom value written by set_ZoomPerc through DispId 9.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        short get_ZoomPerc(short nPlayer);

        /// <summary>
        /// Sets the back picture from a BSTR path. SetBackPictureFromHandle is the handle-based
        /// counterpart, and both return enumErrorCodes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes SetBackPictureFromFile(short nPlayer, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

        /// <summary>
        /// The bitmap handle uses the same 32-bit int form as the handles in IVideoMixer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes SetBackPictureFromHandle(short nPlayer, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int hBitmap);

        /// <summary>
        /// Takes a single enumBoolean flag for the given player and reports the outcome as
        /// enumErrorCodes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes KeepCountOfVolume(short nPlayer, AMP3DJLib.enumBoolean bKeepCountOfVolume);

        /// <summary>
        /// Takes only a width and height, with no origin, unlike IVideoMixer.Move.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        AMP3DJLib.enumErrorCodes Resize(short nPlayer, int nWidth, int nHeight);
    }
}
