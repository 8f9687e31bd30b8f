/*
 * Declares the property half of the _DAmp3dj dispatch interface. ComImport, the Guid and the
 * dispatch-only interface type sit on the other partial declaration and apply to these properties
 * as well. Each get and each set is therefore dispatched by the DispId on its property.
 */
namespace AMP3DJLib
{
    using System.Runtime.InteropServices;


    /// <summary>
    /// The dispatch properties of _DAmp3dj, written from what the ActiveX wrapper reads and sets
    /// through it (names, types and DispIds as the wrapper's properties carry them).
    /// </summary>
    public partial interface _DAmp3dj
    {
        [DispId(1)]
        string SoundsDirectory { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
        
        [DispId(2)]
        enumScaleUnits ScaleUnits { get; set; }
        
        [DispId(3)]
        enumGranulType ForwRewGranularityType { get; set; }
        
        [DispId(4)]
        short ForwRewGranularity { get; set; }
        
        /// <summary>
        /// Property ids are interleaved with the method ids of the other partial declaration: 79 to
        /// 82, 88, 104, 119, 120 and the rest are absent from the method list. A new member needs
        /// an id that neither declaration uses.
        /// </summary>
        [DispId(79)]
        VUMeter VUMeter { get; set; }
        
        [DispId(80)]
        Spectrum Spectrum { get; set; }
        
        [DispId(81)]
        Oscilloscope Oscilloscope { get; set; }
        
        [DispId(82)]
        Waveform Waveform { get; set; }
        
        [DispId(88)]
        Fader Fader { get; set; }
        
        [DispId(104)]
        enumErrorCodes LastError { get; set; }
        
        [DispId(119)]
        short BufferLength { get; set; }
        
        [DispId(120)]
        bool CheckOutputDevicesLatency { get; set; }
        
        [DispId(157)]
        bool EnableSpeakers { get; set; }
        
        [DispId(196)]
        bool EnableAutoEqualiz { get; set; }
        
        [DispId(197)]
        bool EnableMixingFeatures { get; set; }
        
        [DispId(224)]
        GraphicBarsManager GraphicBarsManager { get; set; }
        
        [DispId(226)]
        VideoPlayer VideoPlayer { get; set; }
        
        [DispId(228)]
        CustomDSP CustomDSP { get; set; }
        
        [DispId(229)]
        VST VST { get; set; }
        
        [DispId(263)]
        DelayedPlayback DelayedPlayback { get; set; }
        
        [DispId(309)]
        VolumeAutomation VolumeAutomation { get; set; }
        
        [DispId(318)]
        ASIO ASIO { get; set; }
        
        [DispId(348)]
        VideoMixer VideoMixer { get; set; }
        
        /// <summary>
        /// DispId -515 is the standard DISPID_HWND. The handle travels as a 32-bit int, so a handle
        /// value has to fit in an int to be set or read.
        /// </summary>
        [DispId(-515)]
        [ComAliasName("stdole.OLE_HANDLE")] int hWnd { get; set; }
    }
}
