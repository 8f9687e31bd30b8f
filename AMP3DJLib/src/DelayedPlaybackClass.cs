/*
 * Exposes a COM component that keeps a list of files with per-item delays, as a creatable class of
 * extern stubs that the runtime forwards to the unmanaged object. Items are added with a player
 * index, a path and a delay, and the extended add also takes range, loop and fade values. Both
 * adds return an int. Every later per-item member names its item by nFileUniqueID. Most per-item
 * members report status as a short, and each getter's ref values have the same types as its
 * setter's parameters, so values read can be passed straight back.
 */
namespace AMP3DJLib {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// new DelayedPlaybackClass() makes the runtime activate the COM class with this CLSID. With no
    /// class interface generated, callers use IDelayedPlayback or DelayedPlayback. Type-library
    /// flag 2 is FCanCreate.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("7A0F8B26-1224-4DE3-BEE1-C4B254327213")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    public class DelayedPlaybackClass : IDelayedPlayback, DelayedPlayback {
        
        /// <summary>
        /// DispIds in this class begin at 2, and they must match the component's dispatch ids for
        /// late-bound calls to reach the right member. The path is sent as a BSTR and nDelay as a
        /// plain int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern int ListAddItem(short nPlayer, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, int nDelay);
        
        /// <summary>
        /// This adds five ints to what ListAddItem takes. Each pair or single value is read back by
        /// a matching ItemGet member below and changed by its ItemSet counterpart: range, loop
        /// count and fade lengths.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        public virtual extern int ListAddItemEx(short nPlayer, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, int nDelay, int nStartPos, int nEndPos, int nLoopCount, int nFadeInLength, int nFadeOutLength);
        
        /// <summary>
        /// This returns its int directly, with no separate status value, unlike the ref-based
        /// getters further down.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        public virtual extern int ItemGetDuration(int nFileUniqueID);
        
        /// <summary>
        /// This takes no arguments, so the count covers the whole list and not one player.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        public virtual extern int ListGetCount();
        
        /// <summary>
        /// The short status comes back unchanged through PreserveSig. No exception is raised for an
        /// unknown nFileUniqueID on the managed side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        public virtual extern short ListRemoveItem(int nFileUniqueID);
        
        /// <summary>
        /// This returns void, so a caller gets no status at all from this call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        public virtual extern void ListRemoveAll();
        
        /// <summary>
        /// With bRemoveFromList, a single call both plays the item and takes it off the list. The
        /// result is a short status.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        public virtual extern short ItemPlayNow(int nFileUniqueID, enumBoolean bRemoveFromList);
        
        /// <summary>
        /// dwDelay is a plain int passed by value and replaces the delay given when the item was
        /// added.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        public virtual extern short ItemResetDelay(int nFileUniqueID, int dwDelay);
        
        /// <summary>
        /// Both ref ints must be assigned before the call, as C# requires. They receive whatever
        /// the component writes back, and they pair with ItemSetRange below.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        public virtual extern short ItemGetRange(int nFileUniqueID, ref int nStartPos, ref int nEndPos);
        
        /// <summary>
        /// This takes the start and end positions by value, in the same int form that ItemGetRange
        /// returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        public virtual extern short ItemSetRange(int nFileUniqueID, int nStartPos, int nEndPos);
        
        /// <summary>
        /// nLoopCount is passed by reference so the component can write the current count into the
        /// caller's variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        public virtual extern short ItemGetLoopCount(int nFileUniqueID, ref int nLoopCount);
        
        /// <summary>
        /// This is the by-value counterpart of ItemGetLoopCount.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        public virtual extern short ItemSetLoopCount(int nFileUniqueID, int nLoopCount);
        
        /// <summary>
        /// Both fade lengths come back through ref ints. They match the nFadeInLength and
        /// nFadeOutLength parameters of ListAddItemEx.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        public virtual extern short ItemGetFadeTime(int nFileUniqueID, ref int nFadeInLength, ref int nFadeOutLength);
        
        /// <summary>
        /// This takes the same two lengths by value and returns a short status like the other
        /// setters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        public virtual extern short ItemSetFadeTime(int nFileUniqueID, int nFadeInLength, int nFadeOutLength);
    }
}
