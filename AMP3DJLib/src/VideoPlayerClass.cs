/*
 * Wraps a native COM media-player object for managed callers. Every method is an extern stub that
 * the runtime forwards to the COM object, so no managed logic runs here and all state lives on the
 * native side. All but four methods take a short nPlayer first, which picks the player slot that
 * the call acts on. Actions report an enumErrorCodes value, while queries return the value itself
 * as a bool, int, short, float, string or enum. Files, memory buffers and the LoadEncrypted paths
 * each have ForEAX, ForTempoChange, Sync and combined variants that share their parameter lists.
 * Playback, window placement, audio routing, audio-track extraction and frame grabbing take the
 * same slot number.
 */
namespace AMP3DJLib {
    /// <summary>
    /// ComImport with an extern-only body means the runtime creates the native object from the Guid
    /// class identifier when managed code calls new VideoPlayerClass(), and it routes each member
    /// to that object. ClassInterface(0) is ClassInterfaceType.None, so no class interface is
    /// generated and the object is reached through the interfaces it lists. TypeLibType(2) is
    /// TypeLibTypeFlags.FCanCreate, which marks the class as creatable. The DispId values bind
    /// late-bound callers by number, from 1 to 87 in declaration order, so renumbering or
    /// reordering members breaks those callers.
    /// </summary>
    [
        System.Runtime.InteropServices.ComImport, 
        System.Runtime.InteropServices.ClassInterface((System.Int16)(0)), 
        System.Runtime.InteropServices.Guid("09AED6DA-8D1B-4038-8A14-3D36200046EB"), 
        System.Runtime.InteropServices.TypeLibType((System.Int16)(2))
    ]
    public   class VideoPlayerClass : IVideoPlayer, VideoPlayer {
        /// <summary>
        /// Takes the slot, a target window handle passed as a 32-bit int as the OLE_HANDLE alias
        /// declares, and a left, top, width and height rectangle in ints. PreserveSig keeps the
        /// native result as the declared enumErrorCodes return instead of turning a failure into an
        /// exception, so the caller must check the code. TypeLibFunc(64) is
        /// TypeLibFuncFlags.FHidden, which hides the entry from type-library browsers without
        /// changing how it is called.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes Create([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE"), System.Runtime.InteropServices.In()] int hWndTarget, [System.Runtime.InteropServices.In()] int nLeft, [System.Runtime.InteropServices.In()] int nTop, [System.Runtime.InteropServices.In()] int nWidth, [System.Runtime.InteropServices.In()] int nHeight);
        
        /// <summary>
        /// Has the same rectangle parameters as Create but no window handle, so the window it acts
        /// on is whichever one the native object has for nPlayer. Like Create, it is hidden in the
        /// type library, and a failure comes back as the returned code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(2), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes Move([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nLeft, [System.Runtime.InteropServices.In()] int nTop, [System.Runtime.InteropServices.In()] int nWidth, [System.Runtime.InteropServices.In()] int nHeight);
        
        /// <summary>
        /// The visibility flag is an enumBoolean enum rather than a managed bool, so it crosses as
        /// the enum's integer value and the caller passes an enum member.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(3), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes Show([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] enumBoolean bShow);
        
        /// <summary>
        /// The path is marshaled as a BSTR that the interop layer builds for the call, and the
        /// outcome comes back as an enumErrorCodes value, not as an exception. Unlike the window
        /// methods, this entry is visible in the type library.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(4)]
        public virtual extern  enumErrorCodes Load([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Only the slot number crosses, so what plays depends entirely on what the native object
        /// holds for nPlayer. A slot with nothing in it is reported through the returned code
        /// rather than thrown.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(5)]
        public virtual extern  enumErrorCodes Play([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// The from and to positions are passed as ints with no check on the managed side. A call
        /// such as PlayRange(0, 5000, 1000) reaches the native object unchanged, so any order or
        /// range rule is enforced only there.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(6)]
        public virtual extern  enumErrorCodes PlayRange([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nFromPosition, [System.Runtime.InteropServices.In()] int nToPosition);
        
        /// <summary>
        /// Sends the slot number alone, and the result is an enumErrorCodes value that the caller
        /// must inspect.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(7)]
        public virtual extern  enumErrorCodes Pause([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Mirrors Pause with its own DispId (8), passing only the slot and returning a status
        /// code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(8)]
        public virtual extern  enumErrorCodes Resume([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Another slot-only action whose status comes back as the returned enumErrorCodes value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(9)]
        public virtual extern  enumErrorCodes Stop([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// The target position is an int, the same type that GetPosition and GetDuration return, so
        /// values read from those calls can be passed straight back in.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(10)]
        public virtual extern  enumErrorCodes Seek([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nPosition);
        
        /// <summary>
        /// Slot-only action. Because all slot state lives in the native object, nothing in this
        /// class is reset by it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(11)]
        public virtual extern  enumErrorCodes Close([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Returns a bool directly rather than an error code, so on the managed side a failed query
        /// cannot be told apart from a plain false answer.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(12)]
        public virtual extern  bool IsSeekable([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Returns the duration as an int with no separate status, so the caller has no
        /// managed-side way to tell an error value from a real length.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(13)]
        public virtual extern  int GetDuration([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Returns the current position as an int, the same type that Seek and PlayRange accept.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(14)]
        public virtual extern  int GetPosition([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Has the same parameter list as Load, with the path as a BSTR, and differs only in the
        /// native method it reaches, DispId 15.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(15)]
        public virtual extern  enumErrorCodes LoadForEAX([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Both sizes are In/Out refs, so the caller's current values are sent in and the native
        /// values are copied back on return. For example, with w = 0 and h = 0 before the call,
        /// both hold whatever the native side wrote afterwards, and the status comes back
        /// separately as the returned code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(16)]
        public virtual extern  enumErrorCodes GetNativeSize([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref int nWidth, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref int nHeight);
        
        /// <summary>
        /// Same parameters as Load and LoadForEAX; only the native entry point, DispId 17, differs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(17)]
        public virtual extern  enumErrorCodes LoadForTempoChange([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Extends Create with an int nUniqueID between the slot and the window handle, so one slot
        /// can carry more than one window keyed by that ID. It is hidden in the type library like
        /// Create.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(18), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes CreateEx([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nUniqueID, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE"), System.Runtime.InteropServices.In()] int hWndTarget, [System.Runtime.InteropServices.In()] int nLeft, [System.Runtime.InteropServices.In()] int nTop, [System.Runtime.InteropServices.In()] int nWidth, [System.Runtime.InteropServices.In()] int nHeight);
        
        /// <summary>
        /// Like Move, but it names the window through nUniqueID, so the ID must match the one given
        /// to CreateEx or VideoWindowAdd for the same slot.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(19), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes MoveEx([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nUniqueID, [System.Runtime.InteropServices.In()] int nLeft, [System.Runtime.InteropServices.In()] int nTop, [System.Runtime.InteropServices.In()] int nWidth, [System.Runtime.InteropServices.In()] int nHeight);
        
        /// <summary>
        /// Keyed visibility toggle that takes the slot, nUniqueID and an enumBoolean flag.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(20), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes ShowEx([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nUniqueID, [System.Runtime.InteropServices.In()] enumBoolean bShow);
        
        /// <summary>
        /// Hidden entry whose parameter list, a slot and an int delay, is identical to
        /// AudioDelaySet's. The two are still separate native methods with DispIds 21 and 28.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(21), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes SetAudioDelay([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nDelay);
        
        /// <summary>
        /// Same parameters as Load; it differs only in the native method it reaches, DispId 22.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(22)]
        public virtual extern  enumErrorCodes LoadSync([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Combines the Sync and ForEAX variants with the Load parameter list, reaching DispId 23.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(23)]
        public virtual extern  enumErrorCodes LoadSyncForEAX([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Combines the Sync and ForTempoChange variants with the Load parameter list, reaching
        /// DispId 24.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(24)]
        public virtual extern  enumErrorCodes LoadSyncForTempoChange([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Visible counterpart with exactly the same parameters as the hidden CreateEx: slot,
        /// nUniqueID, an OLE_HANDLE window as an int, and a rectangle.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(25)]
        public virtual extern  enumErrorCodes VideoWindowAdd([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nUniqueID, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE"), System.Runtime.InteropServices.In()] int hWndTarget, [System.Runtime.InteropServices.In()] int nLeft, [System.Runtime.InteropServices.In()] int nTop, [System.Runtime.InteropServices.In()] int nWidth, [System.Runtime.InteropServices.In()] int nHeight);
        
        /// <summary>
        /// Same parameters as MoveEx and visible in the type library. The nUniqueID selects which
        /// of the slot's windows moves.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(26)]
        public virtual extern  enumErrorCodes VideoWindowMove([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nUniqueID, [System.Runtime.InteropServices.In()] int nLeft, [System.Runtime.InteropServices.In()] int nTop, [System.Runtime.InteropServices.In()] int nWidth, [System.Runtime.InteropServices.In()] int nHeight);
        
        /// <summary>
        /// Same parameters as ShowEx, with visibility set per nUniqueID through an enumBoolean
        /// flag.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(27)]
        public virtual extern  enumErrorCodes VideoWindowShow([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nUniqueID, [System.Runtime.InteropServices.In()] enumBoolean bShow);
        
        /// <summary>
        /// Visible setter that takes the delay as an int. AudioDelayGet reads the value back for
        /// the same slot.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(28)]
        public virtual extern  enumErrorCodes AudioDelaySet([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nDelay);
        
        /// <summary>
        /// Returns the delay as an int with no status code, so there is no managed-side error
        /// signal.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(29)]
        public virtual extern  int AudioDelayGet([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Slot-only action that reports through an enumErrorCodes return.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(30)]
        public virtual extern  enumErrorCodes Forward([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Slot-only action that reports through an enumErrorCodes return, paired by DispId order
        /// with Forward.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(31)]
        public virtual extern  enumErrorCodes Rewind([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Bool result with no error channel, so a slot with nothing loaded also yields a plain
        /// bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(32)]
        public virtual extern  bool IsVideoStreamAvailable([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Audio-side twin of IsVideoStreamAvailable, with the same signature and a bool return.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(33)]
        public virtual extern  bool IsAudioStreamAvailable([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// The enumBoolean flag selects the destination. The AudioTrackGetMemoryPtr and
        /// AudioTrackGetMemorySize pair reads in-memory results, and the
        /// AudioTrackGetTempFilePathname and AudioTrackGetTempFileSize pair reads file results, all
        /// for the same slot.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(34)]
        public virtual extern  enumErrorCodes AudioTrackExtract([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] enumBoolean bStoreInMemory);
        
        /// <summary>
        /// Slot-only action that returns a status code, with no other result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(35)]
        public virtual extern  enumErrorCodes AudioTrackExtractAbort([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Returns an address as a plain int. To read the bytes, managed code has to wrap it in an
        /// IntPtr and copy the count given by AudioTrackGetMemorySize, for example with
        /// Marshal.Copy.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(36)]
        public virtual extern  int AudioTrackGetMemoryPtr([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Returns the byte count that goes with AudioTrackGetMemoryPtr as an int, with no status
        /// code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(37)]
        public virtual extern  int AudioTrackGetMemorySize([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// The BSTR result is converted to a managed string by the marshaler, which also frees the
        /// native string, so the caller receives an ordinary string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(38)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern  string AudioTrackGetTempFilePathname([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// File-result counterpart of AudioTrackGetMemorySize, returned as an int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(39)]
        public virtual extern  int AudioTrackGetTempFileSize([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Slot-only action that returns a status code. Per-slot results live in the native object,
        /// so this class keeps no copy to clear.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(40)]
        public virtual extern  enumErrorCodes AudioTrackFree([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// The mode crosses as an enumAudioRendererModes value and the outcome as enumErrorCodes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(41)]
        public virtual extern  enumErrorCodes AudioRendererModeSet([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] enumAudioRendererModes nMode);
        
        /// <summary>
        /// Returns the enum itself rather than a status code, so a failure can only appear as some
        /// enum value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(42)]
        public virtual extern  enumAudioRendererModes AudioRendererModeGet([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Takes no slot, so the count does not depend on nPlayer. The short return limits it to
        /// 32767.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(43)]
        public virtual extern  short AudioRendererDsDeviceGetCount();
        
        /// <summary>
        /// Indexes the device list by nIndex alone, with no slot. The description comes back as a
        /// managed string converted from a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(44)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern  string AudioRendererDsDeviceGetDesc([System.Runtime.InteropServices.In()] short nIndex);
        
        /// <summary>
        /// Takes both nPlayer and nIndex, so the device is chosen per slot, using the same index
        /// space as AudioRendererDsDeviceGetDesc.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(45)]
        public virtual extern  enumErrorCodes AudioRendererDsDeviceSet([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] short nIndex);
        
        /// <summary>
        /// Returns the slot's device index as a short, with no separate status.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(46)]
        public virtual extern  short AudioRendererDsDeviceGet([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Hidden setter that passes the mode as a raw short rather than an enum, so no enum range
        /// applies on the managed side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(47), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes AudioRendererCustomModeSet([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] short nMode);
        
        /// <summary>
        /// Hidden getter that returns the same raw short form used by AudioRendererCustomModeSet.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(48), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  short AudioRendererCustomModeGet([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// One of the four members without a slot. It takes no arguments and returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(49)]
        public virtual extern  bool IsDirectShowAvail();
        
        /// <summary>
        /// Toggles, through an enumBoolean flag, whether the slot's video goes to the target named
        /// in the method.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(50)]
        public virtual extern  enumErrorCodes VideoStreamSendToActiveMovieWin([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] enumBoolean bSend);
        
        /// <summary>
        /// The mixer is named by an int nMixerUniqueId, separate from the slot number.
        /// DetachFromVideoMixer takes the same pair.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(51)]
        public virtual extern  enumErrorCodes AttachToVideoMixer([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nMixerUniqueId);
        
        /// <summary>
        /// Takes the same slot and mixer ID pair as AttachToVideoMixer and returns a status code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(52)]
        public virtual extern  enumErrorCodes DetachFromVideoMixer([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nMixerUniqueId);
        
        /// <summary>
        /// Per-slot enumBoolean switch that reports through enumErrorCodes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(53)]
        public virtual extern  enumErrorCodes VideoStreamKeepAspectRatio([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] enumBoolean bKeepAspectRatio);
        
        /// <summary>
        /// Slot-only step forward that returns a status code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(54)]
        public virtual extern  enumErrorCodes SeekToNextFrame([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Backward counterpart of SeekToNextFrame with the same signature.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(55)]
        public virtual extern  enumErrorCodes SeekToPreviousFrame([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// The frame count comes back through an In/Out ref int, so the caller's variable is sent
        /// in and overwritten with the native value. Success or failure is the returned code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(56)]
        public virtual extern  enumErrorCodes FramesNumberGet([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref int nFrames);
        
        /// <summary>
        /// Like FramesNumberGet, but the out value is a float average rate, copied back into the
        /// caller's variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(57)]
        public virtual extern  enumErrorCodes FramesAverageRateGet([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref float fAverageRate);
        
        /// <summary>
        /// Returns a BSTR description that the marshaler converts to a managed string and frees.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(58)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern  string CodecVideoDescGet([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Audio counterpart of CodecVideoDescGet, marshaled the same way.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(59)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern  string CodecAudioDescGet([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// The buffer is an object marshaled as a VARIANT, so a byte[] travels as a byte SAFEARRAY
        /// inside it. nBufferLen is passed separately and is not derived from the array, so nothing
        /// on the managed side checks that the two agree, and nMediaFormat tells the native side
        /// the format.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(60)]
        public virtual extern  enumErrorCodes LoadFromMemory([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object pBuffer, [System.Runtime.InteropServices.In()] int nBufferLen, [System.Runtime.InteropServices.In()] enumMemoryMediaFormats nMediaFormat);
        
        /// <summary>
        /// Same buffer, length and format parameters as LoadFromMemory, reaching DispId 61.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(61)]
        public virtual extern  enumErrorCodes LoadFromMemoryForEAX([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object pBuffer, [System.Runtime.InteropServices.In()] int nBufferLen, [System.Runtime.InteropServices.In()] enumMemoryMediaFormats nMediaFormat);
        
        /// <summary>
        /// Same memory parameters as LoadFromMemory, with the ForTempoChange native entry at DispId
        /// 62.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(62)]
        public virtual extern  enumErrorCodes LoadFromMemoryForTempoChange([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object pBuffer, [System.Runtime.InteropServices.In()] int nBufferLen, [System.Runtime.InteropServices.In()] enumMemoryMediaFormats nMediaFormat);
        
        /// <summary>
        /// Sync form of LoadFromMemory with an identical parameter list, at DispId 63.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(63)]
        public virtual extern  enumErrorCodes LoadFromMemorySync([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object pBuffer, [System.Runtime.InteropServices.In()] int nBufferLen, [System.Runtime.InteropServices.In()] enumMemoryMediaFormats nMediaFormat);
        
        /// <summary>
        /// Sync and ForEAX memory load with the LoadFromMemory parameters, at DispId 64.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(64)]
        public virtual extern  enumErrorCodes LoadFromMemorySyncForEAX([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object pBuffer, [System.Runtime.InteropServices.In()] int nBufferLen, [System.Runtime.InteropServices.In()] enumMemoryMediaFormats nMediaFormat);
        
        /// <summary>
        /// Sync and ForTempoChange memory load with the LoadFromMemory parameters, at DispId 65.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(65)]
        public virtual extern  enumErrorCodes LoadFromMemorySyncForTempoChange([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object pBuffer, [System.Runtime.InteropServices.In()] int nBufferLen, [System.Runtime.InteropServices.In()] enumMemoryMediaFormats nMediaFormat);
        
        /// <summary>
        /// Hidden entry that takes a path as a BSTR plus an enumMemoryMediaFormats value. Its five
        /// siblings through DispId 71 repeat the ForEAX, ForTempoChange and Sync pattern of the
        /// file and memory loads.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(66), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes LoadEncrypted([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, [System.Runtime.InteropServices.In()] enumMemoryMediaFormats nMediaFormat);
        
        /// <summary>
        /// Same path and format parameters as LoadEncrypted, at DispId 67.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(67), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes LoadEncryptedForEAX([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, [System.Runtime.InteropServices.In()] enumMemoryMediaFormats nMediaFormat);
        
        /// <summary>
        /// Same path and format parameters as LoadEncrypted, with the ForTempoChange native entry
        /// at DispId 68.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(68), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes LoadEncryptedForTempoChange([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, [System.Runtime.InteropServices.In()] enumMemoryMediaFormats nMediaFormat);
        
        /// <summary>
        /// Sync form with the LoadEncrypted parameter list, at DispId 69.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(69), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes LoadEncryptedSync([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, [System.Runtime.InteropServices.In()] enumMemoryMediaFormats nMediaFormat);
        
        /// <summary>
        /// Sync and ForEAX form with the LoadEncrypted parameter list, at DispId 70.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(70), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes LoadEncryptedSyncForEAX([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, [System.Runtime.InteropServices.In()] enumMemoryMediaFormats nMediaFormat);
        
        /// <summary>
        /// Sync and ForTempoChange form with the LoadEncrypted parameter list, the last of the six,
        /// at DispId 71.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(71), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes LoadEncryptedSyncForTempoChange([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, [System.Runtime.InteropServices.In()] enumMemoryMediaFormats nMediaFormat);
        
        /// <summary>
        /// Returns the number of filters for the slot as a short. FiltersInGraphGetName takes
        /// indexes in that same short type.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(72)]
        public virtual extern  short FiltersInGraphGetCount([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Looks up one name by slot and short nFilterIndex, returning a managed string converted
        /// from a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(73)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern  string FiltersInGraphGetName([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] short nFilterIndex);
        
        /// <summary>
        /// Extends PlayRange with an int nLoopCount. As with PlayRange, nothing on the managed side
        /// checks the positions or the count.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(74)]
        public virtual extern  enumErrorCodes PlayRangeWithLoop([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nFromPosition, [System.Runtime.InteropServices.In()] int nToPosition, [System.Runtime.InteropServices.In()] int nLoopCount);
        
        /// <summary>
        /// Slot-only call that returns a status code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(75)]
        public virtual extern  enumErrorCodes PlayRangeDisableLoop([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Hidden like every other frame-grabber member from here to the end. It takes the slot
        /// only and returns a status code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(76), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes FrameGrabberInit([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Grabs at one int position and writes to the BSTR output pathname, reporting through
        /// enumErrorCodes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(77), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes FrameGrabberExec([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nPosition, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strOutputPathname);
        
        /// <summary>
        /// One of the four members without a slot. It reads from a file path at int X and Y and
        /// returns the raw 32-bit OLE_COLOR as a uint, not a System.Drawing.Color, so
        /// ColorTranslator.FromOle or similar is needed to convert it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(78), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        public virtual extern  uint FrameGetPixelColor([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, [System.Runtime.InteropServices.In()] int X, [System.Runtime.InteropServices.In()] int Y);
        
        /// <summary>
        /// Takes an enumVideoGrabberRangeTypes, start and stop positions, a frame count, an output
        /// folder and filename prefix as BSTRs, an enumGraphicFormats and an int format parameter.
        /// The produced files are read back through FrameGrabberResultsGetFilesCount and
        /// FrameGrabberResultsGetFilePathname.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(79), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes FrameGrabberExecToFile([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] enumVideoGrabberRangeTypes nRangeType, [System.Runtime.InteropServices.In()] int nStartPosition, [System.Runtime.InteropServices.In()] int nStopPosition, [System.Runtime.InteropServices.In()] int nNumberOfFrames, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strOutputPath, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strOutputFilenamePrefix, [System.Runtime.InteropServices.In()] enumGraphicFormats nFormat, [System.Runtime.InteropServices.In()] int nFormatParam);
        
        /// <summary>
        /// Same range parameters as FrameGrabberExecToFile but without any output path or format.
        /// Its results are read by index through FrameGrabberResultsGetBitmapsCount,
        /// FrameGrabberResultsGetBitmap and FrameGrabberResultsGetPixelColor.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(80), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes FrameGrabberExecToMemory([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] enumVideoGrabberRangeTypes nRangeType, [System.Runtime.InteropServices.In()] int nStartPosition, [System.Runtime.InteropServices.In()] int nStopPosition, [System.Runtime.InteropServices.In()] int nNumberOfFrames);
        
        /// <summary>
        /// Adds a frame index to the X and Y of FrameGetPixelColor and reads from the slot's
        /// grabbed results instead of a file. It also returns a raw OLE_COLOR uint.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(81), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        public virtual extern  uint FrameGrabberResultsGetPixelColor([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nFrameIndex, [System.Runtime.InteropServices.In()] int X, [System.Runtime.InteropServices.In()] int Y);
        
        /// <summary>
        /// Slot-only hidden call that returns a status code, the last of the Init and Exec group by
        /// DispId.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(82), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumErrorCodes FrameGrabberExit([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Returns an enumFramesSet value directly, so the caller can tell which result set is
        /// available before choosing the file or bitmap accessors.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(83), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  enumFramesSet FrameGrabberResultsGetAvailableType([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Returns the file count as an int, which bounds the nFrameIndex values used with
        /// FrameGrabberResultsGetFilePathname.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(84), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  int FrameGrabberResultsGetFilesCount([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Returns the pathname for one frame index as a managed string converted from a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(85), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern  string FrameGrabberResultsGetFilePathname([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nFrameIndex);
        
        /// <summary>
        /// Returns the bitmap count as an int, the counterpart of FrameGrabberResultsGetFilesCount
        /// for memory results.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(86), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        public virtual extern  int FrameGrabberResultsGetBitmapsCount([System.Runtime.InteropServices.In()] short nPlayer);
        
        /// <summary>
        /// Returns a bitmap handle as a 32-bit int, as the OLE_HANDLE alias on the return declares.
        /// It is indexed like FrameGrabberResultsGetFilePathname.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(87), System.Runtime.InteropServices.TypeLibFunc((System.Int16)(64))]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")]
        public virtual extern  int FrameGrabberResultsGetBitmap([System.Runtime.InteropServices.In()] short nPlayer, [System.Runtime.InteropServices.In()] int nFrameIndex);
    }
}
