/*
 * Managed proxy for a COM video mixer object: constructing the class activates the coclass
 * registered under the attribute's GUID, and every method forwards to native code with no managed
 * body. Create takes a parent window handle, a position, a size and a background color. The other
 * calls address a mixer by nMixerUniqueId and handle per-player placement, alpha and z-order, plus
 * an on-screen-display layer of bitmap, picture file, text and rectangle items addressed by
 * nItemUniqueId. Results come back as enumErrorCodes, plain ints, bools or colors, and getters
 * fill ref arguments.
 */
namespace AMP3DJLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with ClassInterfaceType.None means the runtime generates no class interface, so
    /// callers reach the object through IVideoMixer or VideoMixer. The DispId on each member must
    /// match the native type library for late-bound calls to land on the right method.
    /// </summary>
    [Guid("F14C9CAE-E92D-4980-967C-B9F259246D2E"), TypeLibType(2), ComImport, ClassInterface(ClassInterfaceType.None)]
    public class VideoMixerClass : IVideoMixer, VideoMixer
    {
        /// <summary>
        /// Returns a plain int rather than enumErrorCodes, so a failure is not reported through the
        /// enum here. hWndParent is a window handle carried as a 32-bit int through OLE_HANDLE.
        /// ColorBackground is an OLE_COLOR, where an RGB color packs as 0x00BBGGRR, so pure red is
        /// 0x000000FF.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(1)]
        public virtual extern int Create([In, ComAliasName("stdole.OLE_HANDLE")] int hWndParent, int nLeft, int nTop, int nWidth, int nHeight, [In, ComAliasName("stdole.OLE_COLOR")] uint ColorBackground);
        /// <summary>
        /// MethodImplOptions.PreserveSig on every member means a native failure comes back as the
        /// returned enumErrorCodes value instead of being raised as a COMException, so callers must
        /// check each result.
        /// </summary>
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern enumErrorCodes Move(int nMixerUniqueId, int nLeft, int nTop, int nWidth, int nHeight);
        /// <summary>
        /// Returns the flag itself, so this call gives no enumErrorCodes result to check.
        /// </summary>
        [DispId(17), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern bool OSDIsEnabled(int nMixerUniqueId);
        /// <summary>
        /// The return alias marks the uint as an OLE_COLOR in the same 0x00BBGGRR layout that
        /// OSDKeyColorSet takes, so a value read here can be passed straight back to that setter.
        /// </summary>
        [return: ComAliasName("stdole.OLE_COLOR")]
        [DispId(0x12), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern uint OSDKeyColorGet(int nMixerUniqueId);
        /// <summary>
        /// Takes enumBoolean rather than bool, so the flag crosses as the type library's enum value
        /// instead of a marshalled .NET bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(3)]
        public virtual extern enumErrorCodes Show(int nMixerUniqueId, enumBoolean bShow);
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern enumErrorCodes BackgroundColorSet(int nMixerUniqueId, [In, ComAliasName("stdole.OLE_COLOR")] uint ColorBackground);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern enumErrorCodes Reset(int nMixerUniqueId);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(6)]
        public virtual extern enumErrorCodes Destroy(int nMixerUniqueId);
        /// <summary>
        /// Players are picked by a short index nPlayer alongside the mixer id, and z-order is an
        /// int here and in PlayerZOrderGet.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(15)]
        public virtual extern enumErrorCodes PlayerZOrderSet(int nMixerUniqueId, short nPlayer, int nZOrder);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x10)]
        public virtual extern enumErrorCodes PlayerNormalizedRectSetIdeal(int nMixerUniqueId, short nPlayer);
        /// <summary>
        /// Takes the four edges of the rectangle, not a width and height. PlayerNormalizedRectGet
        /// returns the same four edges through ref floats.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(11)]
        public virtual extern enumErrorCodes PlayerNormalizedRectSet(int nMixerUniqueId, short nPlayer, float fLeft, float fTop, float fRight, float fBottom);
        /// <summary>
        /// Native code writes the ref argument, but C# still requires it to be assigned before the
        /// call. Read it only after checking the returned code. Player alpha is an int, while OSD
        /// item alpha is a short, so a ref variable for one cannot be passed to the other.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(12)]
        public virtual extern enumErrorCodes PlayerAlphaGet(int nMixerUniqueId, short nPlayer, ref int nAlpha);
        [DispId(13), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern enumErrorCodes PlayerAlphaSet(int nMixerUniqueId, short nPlayer, int nAlpha);
        [DispId(14), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern enumErrorCodes PlayerZOrderGet(int nMixerUniqueId, short nPlayer, ref int nZOrder);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(10)]
        public virtual extern enumErrorCodes PlayerNormalizedRectGet(int nMixerUniqueId, short nPlayer, ref float fLeft, ref float fTop, ref float fRight, ref float fBottom);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(7)]
        public virtual extern enumErrorCodes OSDEnable(int nMixerUniqueId, enumBoolean bEnable, enumBoolean bZoomContentsOnResize);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(8)]
        public virtual extern enumErrorCodes OSDBackgroundBitmapSet(int nMixerUniqueId, [In, ComAliasName("stdole.OLE_HANDLE")] int hBitmap, enumBoolean bKeepAspectRatio);
        [DispId(9), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern enumErrorCodes OSDKeyColorSet(int nMixerUniqueId, [In, ComAliasName("stdole.OLE_COLOR")] uint colorKey);
        /// <summary>
        /// Returns a plain int rather than enumErrorCodes, as OSDItemTextAdd, OSDItemPictureFileAdd
        /// and OSDItemRectangleAdd also do. Every later per-item call takes an int nItemUniqueId
        /// alongside the mixer id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(20)]
        public virtual extern int OSDItemBitmapAdd(int nMixerUniqueId, [In, ComAliasName("stdole.OLE_HANDLE")] int hBitmap, float fLeftPos, float fTopPos, short nAlpha, int nZOrder, enumBoolean bShow);
        /// <summary>
        /// Strings cross as BSTRs that the marshaler allocates for the call and frees afterwards.
        /// pLogFont is passed as a plain int, and color uses the OLE_COLOR layout.
        /// </summary>
        [DispId(0x15), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int OSDItemTextAdd(int nMixerUniqueId, [In, MarshalAs(UnmanagedType.BStr)] string strText, float fLeftPos, float fTopPos, short nAlpha, int nZOrder, enumBoolean bShow, int pLogFont, [In, MarshalAs(UnmanagedType.BStr)] string strFacename, [In, ComAliasName("stdole.OLE_COLOR")] uint color, enumTextAlignment nAlignment);
        /// <summary>
        /// Item calls take both the mixer id and the item id, so an item id is always used together
        /// with the mixer it was added to.
        /// </summary>
        [DispId(0x16), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern enumErrorCodes OSDItemRemove(int nMixerUniqueId, int nItemUniqueId);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x17)]
        public virtual extern enumErrorCodes OSDItemPictureFileChange(int nMixerUniqueId, int nItemUniqueId, [In, MarshalAs(UnmanagedType.BStr)] string strPathname);
        [DispId(0x18), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern enumErrorCodes OSDItemBitmapChange(int nMixerUniqueId, int nItemUniqueId, [In, ComAliasName("stdole.OLE_HANDLE")] int hBitmap);
        [DispId(0x19), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern enumErrorCodes OSDItemTextChange(int nMixerUniqueId, int nItemUniqueId, [In, MarshalAs(UnmanagedType.BStr)] string strText, int pLogFont, [In, MarshalAs(UnmanagedType.BStr)] string strFacename, [In, ComAliasName("stdole.OLE_COLOR")] uint color, enumTextAlignment nAlignment);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x1a)]
        public virtual extern enumErrorCodes OSDItemMove(int nMixerUniqueId, int nItemUniqueId, float fLeftPos, float fTopPos);
        [DispId(0x1b), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern enumErrorCodes OSDItemShow(int nMixerUniqueId, int nItemUniqueId, enumBoolean bShow);
        /// <summary>
        /// DispIds here run out of declaration order (0x1d, then 30, then 0x1c). Late-bound
        /// dispatch matches on the number, not on member position, so editing a number redirects
        /// the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x1d)]
        public virtual extern enumErrorCodes OSDItemZOrderSet(int nMixerUniqueId, int nItemUniqueId, int nZOrder);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(30)]
        public virtual extern enumErrorCodes OSDItemAlphaGet(int nMixerUniqueId, int nItemUniqueId, ref short nAlpha);
        [DispId(0x1c), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern enumErrorCodes OSDItemZOrderGet(int nMixerUniqueId, int nItemUniqueId, ref int nZOrder);
        [DispId(0x13), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int OSDItemPictureFileAdd(int nMixerUniqueId, [In, MarshalAs(UnmanagedType.BStr)] string strPathname, float fLeftPos, float fTopPos, short nAlpha, int nZOrder, enumBoolean bShow);
        [DispId(0x1f), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern enumErrorCodes OSDItemAlphaSet(int nMixerUniqueId, int nItemUniqueId, short nAlpha);
        /// <summary>
        /// Visibility comes back as an enumBoolean through the ref argument, separate from the
        /// returned error code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x20)]
        public virtual extern enumErrorCodes OSDItemIsOnVisibleArea(int nMixerUniqueId, int nItemUniqueId, ref enumBoolean bIsVisible);
        [DispId(0x21), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern enumErrorCodes OSDNormalizedRectGet(int nMixerUniqueId, ref float fLeft, ref float fTop, ref float fRight, ref float fBottom);
        [DispId(0x22), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern enumErrorCodes OSDNormalizedRectSet(int nMixerUniqueId, float fLeft, float fTop, float fRight, float fBottom);
        /// <summary>
        /// Unlike the other Add calls, this one takes a width and height as well as a position and
        /// a color. OSDItemNormalizedRectGet reports the item as four edges instead.
        /// </summary>
        [DispId(0x23), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern int OSDItemRectangleAdd(int nMixerUniqueId, float fLeftPos, float fTopPos, float fWidth, float fHeight, short nAlpha, int nZOrder, enumBoolean bShow, [In, ComAliasName("stdole.OLE_COLOR")] uint color);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x24)]
        public virtual extern enumErrorCodes OSDItemRectangleChange(int nMixerUniqueId, int nItemUniqueId, float fLeftPos, float fTopPos, float fWidth, float fHeight, [In, ComAliasName("stdole.OLE_COLOR")] uint color);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x25)]
        public virtual extern enumErrorCodes OSDItemNormalizedRectGet(int nMixerUniqueId, int nItemUniqueId, ref float fLeft, ref float fTop, ref float fRight, ref float fBottom);
        [DispId(0x26), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern enumErrorCodes OSDBackgroundPictureFileSet(int nMixerUniqueId, [In, MarshalAs(UnmanagedType.BStr)] string strPathname, enumBoolean bKeepAspectRatio);
        /// <summary>
        /// Offsets are whole pixels given as ints, unlike the float positions taken by OSDItemMove.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x27)]
        public virtual extern enumErrorCodes OSDItemScrollByPixels(int nMixerUniqueId, int nItemUniqueId, int xOffset, int yOffset);
        /// <summary>
        /// Alignment uses enumRectAlignment, a different enum from the enumTextAlignment taken by
        /// the text add and change calls.
        /// </summary>
        [DispId(40), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern enumErrorCodes OSDItemChangeAlignment(int nMixerUniqueId, int nItemUniqueId, enumRectAlignment nAlignment);
    }
}
