/*
 * Declares the coclass interfaces for the Amp3dj control and fifteen companion objects. Each is an
 * empty COM import that inherits one base interface, so every member a caller sees comes from that
 * base. Amp3dj alone also inherits _DAmp3djEvents_Event. The _DAmp3dj properties such as VUMeter,
 * Spectrum, Fader and ASIO are typed by these interfaces, so objects read from or given to the
 * control through those properties are typed as these interfaces.
 */
namespace AMP3DJLib
{
    using System.Runtime.InteropServices;


    // The coclass interfaces: each carries the Guid of its class's default interface and names its
    // class through CoClass, so that "new X()" creates the XClass runtime-callable wrapper.

    [ComImport, Guid("6F714D44-E4EF-11D4-93EF-00D0D7032099"), CoClass(typeof(Amp3djClass))]
    public interface Amp3dj : _DAmp3dj, _DAmp3djEvents_Event
    {
    }
    
    /// <summary>
    /// ASIO and each interface after it extend a single base interface, unlike Amp3dj, which also
    /// inherits an events interface.
    /// </summary>
    [ComImport, Guid("1654AC53-205B-454F-94D9-08129EB85F42"), CoClass(typeof(ASIOClass))]
    public interface ASIO : IASIO
    {
    }
    
    /// <summary>
    /// Amp3dj's Guid is the same as _DAmp3dj's. Casting an object to one of these interfaces sends
    /// QueryInterface with the interface's own Guid, so a changed Guid makes the cast fail unless
    /// the object answers to the new one.
    /// </summary>
    [ComImport, Guid("9B0D31D8-C99C-440E-9249-A0F1B37A9A4F"), CoClass(typeof(CurveDesignerClass))]
    public interface CurveDesigner : ICurveDesigner
    {
    }
    
    [ComImport, Guid("1D893DB6-A137-457E-B700-10BAC55C4F3D"), CoClass(typeof(CustomDSPClass))]
    public interface CustomDSP : ICustomDSP
    {
    }
    
    [ComImport, Guid("612D9545-5EDD-4281-A3D7-8C5CB3F2BAE7"), CoClass(typeof(DelayedPlaybackClass))]
    public interface DelayedPlayback : IDelayedPlayback
    {
    }
    
    [ComImport, Guid("C18476D8-223B-4651-91D8-DE4F1E7258A9"), CoClass(typeof(DisplayClass))]
    public interface Display : IDisplay
    {
    }
    
    [ComImport, Guid("715E1DCD-0824-4DFF-9AC8-74DB46299FE7"), CoClass(typeof(FaderClass))]
    public interface Fader : IFader
    {
    }
    
    [ComImport, Guid("E6120A38-BB81-4FB2-9DCF-B0436B9D20B7"), CoClass(typeof(GraphicBarsManagerClass))]
    public interface GraphicBarsManager : IGraphicBarsManager
    {
    }
    
    [ComImport, Guid("A900495A-0BC5-4A95-A140-541EF867983C"), CoClass(typeof(OscilloscopeClass))]
    public interface Oscilloscope : IOscilloscope
    {
    }
    
    [ComImport, Guid("6DA4EC58-06CA-49DD-AECC-A24D3136569F"), CoClass(typeof(SpectrumClass))]
    public interface Spectrum : ISpectrum
    {
    }
    
    [ComImport, Guid("CC44932D-E1AE-410D-8FC1-BBA2ED24FCDC"), CoClass(typeof(VSTClass))]
    public interface VST : IVST
    {
    }
    
    [ComImport, Guid("2BC98785-78CE-47FD-943E-3BD0890AFABE"), CoClass(typeof(VUMeterClass))]
    public interface VUMeter : IVUMeter
    {
    }
    
    [ComImport, Guid("F0BED116-C0D5-4D01-A59B-27C81F08A553"), CoClass(typeof(VideoMixerClass))]
    public interface VideoMixer : IVideoMixer
    {
    }
    
    [ComImport, Guid("D6926E69-4BE2-4BD3-9D78-C7BE026CBEB2"), CoClass(typeof(VideoPlayerClass))]
    public interface VideoPlayer : IVideoPlayer
    {
    }
    
    [ComImport, Guid("09CAF097-FD57-4A38-BF08-5719F3083A75"), CoClass(typeof(VolumeAutomationClass))]
    public interface VolumeAutomation : IVolumeAutomation
    {
    }
    
    [ComImport, Guid("E10FAD33-C3F0-451A-8F51-41014C11FD29"), CoClass(typeof(WaveformClass))]
    public interface Waveform : IWaveform
    {
    }
}
