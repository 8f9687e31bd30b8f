/*
 * Declares the control's COM properties as extern get/set pairs that the runtime forwards to the
 * COM object behind Amp3djClass. Unlike the methods in the other part of the class, these
 * accessors carry InternalCall without PreserveSig, so a failing HRESULT from a get or set is
 * thrown as an exception instead of being returned. Properties and methods share one DispId
 * numbering: methods fill 5 to 78, properties take 79 to 82, methods resume at 83, and so on. A
 * new member therefore needs a number that neither file already uses.
 */
namespace AMP3DJLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;


    /// <summary>
    /// The _DAmp3dj properties of the runtime-callable wrapper, as the interface declares them.
    /// </summary>
    public partial class Amp3djClass
    {
        /// <summary>
        /// Both accessors marshal the path as a BSTR, and the getter builds a new managed string
        /// from it on each read.
        /// </summary>
        [DispId(1)]
        public virtual extern string SoundsDirectory { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: MarshalAs(UnmanagedType.BStr)] set; }
        
        [DispId(2)]
        public virtual extern enumScaleUnits ScaleUnits { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// The wrapper caches no property value. Every read and write of this property, and of
        /// every other property here, goes to the engine.
        /// </summary>
        [DispId(3)]
        public virtual extern enumGranulType ForwRewGranularityType { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(4)]
        public virtual extern short ForwRewGranularity { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// Object-typed properties such as this one return a reference of the declared type through
        /// the same interop call, and their setters pass such a reference back.
        /// </summary>
        [DispId(79)]
        public virtual extern VUMeter VUMeter { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(80)]
        public virtual extern Spectrum Spectrum { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(81)]
        public virtual extern Oscilloscope Oscilloscope { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(82)]
        public virtual extern Waveform Waveform { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(88)]
        public virtual extern Fader Fader { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// Typed as enumErrorCodes, the same type most methods in the other part of the class
        /// return.
        /// </summary>
        [DispId(104)]
        public virtual extern enumErrorCodes LastError { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// A short, the same type as the nBufferLength that InitDJSystemEx takes.
        /// </summary>
        [DispId(119)]
        public virtual extern short BufferLength { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(120)]
        public virtual extern bool CheckOutputDevicesLatency { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(157)]
        public virtual extern bool EnableSpeakers { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(196)]
        public virtual extern bool EnableAutoEqualiz { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(197)]
        public virtual extern bool EnableMixingFeatures { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(224)]
        public virtual extern GraphicBarsManager GraphicBarsManager { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(226)]
        public virtual extern VideoPlayer VideoPlayer { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(228)]
        public virtual extern CustomDSP CustomDSP { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(229)]
        public virtual extern VST VST { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(263)]
        public virtual extern DelayedPlayback DelayedPlayback { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(309)]
        public virtual extern VolumeAutomation VolumeAutomation { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(318)]
        public virtual extern ASIO ASIO { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        [DispId(348)]
        public virtual extern VideoMixer VideoMixer { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// DispId -515 is the standard OLE dispatch id for a control's window handle. The handle
        /// crosses as a 32-bit int through the OLE_HANDLE alias, just as GetHwnd returns an int.
        /// </summary>
        [DispId(-515)]
        [ComAliasName("stdole.OLE_HANDLE")] public virtual extern int hWnd { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
    }
}
