/*
 * Exposes the control's dispatch properties as runtime-implemented get/set pairs: an error code,
 * members typed WaveformAnalyzer, Effects and EncodeFormats, and the window handle, each bound to
 * its DispId.
 */
namespace ACTIVESOUNDEDITORLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;


    /// <summary>
    /// The _DActiveSoundEditor properties of the runtime-callable wrapper, as the interface declares
    /// them.
    /// </summary>
    public partial class ActiveSoundEditorClass
    {
        [DispId(4)]
        public virtual extern enumErrorCodes LastError { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(5)]
        public virtual extern WaveformAnalyzer WaveformAnalyzer { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(40)]
        public virtual extern Effects Effects { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(49)]
        public virtual extern EncodeFormats EncodeFormats { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// -515 is the standard OLE DISPID_HWND, and the int type means the handle must fit in 32
        /// bits, matching the OLE_HANDLE arguments of InitEditor and ResetControl.
        /// </summary>
        [DispId(-515)]
        public virtual extern int hWnd { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
    }
}
