/*
 * Declares the COM interop interfaces through which C# code creates and calls the sound editor,
 * its effects engine, its per-format encoders and its waveform analyzer. None of these interfaces
 * adds members of its own. Each takes everything from the interface it extends and only ties that
 * interface's identity to a creatable class. ActiveSoundEditor alone also extends an events
 * interface, so one reference gives both the editor's calls and its events.
 */
namespace ACTIVESOUNDEDITORLib
{
    using System.Runtime.InteropServices;


    // The coclass interfaces: each carries the Guid of its class's default interface and names its
    // class through CoClass, so that "new X()" creates the XClass runtime-callable wrapper.

    [ComImport, Guid("BEA756F3-21D3-40E8-971E-95C47C4FE07F"), CoClass(typeof(ActiveSoundEditorClass))]
    public interface ActiveSoundEditor : _DActiveSoundEditor, _DActiveSoundEditorEvents_Event
    {
    }
    
    /// <summary>
    /// Because the interface is marked ComImport, casting an object to it queries the COM object
    /// for this Guid. The value must therefore stay the IID of the class's default interface, or
    /// the cast fails at run time.
    /// </summary>
    [ComImport, Guid("EC14DED5-3B8C-4266-B6D6-1B9001E1DC40"), CoClass(typeof(EffectsClass))]
    public interface Effects : IEffects
    {
    }
    
    /// <summary>
    /// The encoder interfaces from here on all follow one pattern. When adding a format, keep the
    /// Guid, the CoClass type and the base interface for the same format, since the compiler cannot
    /// check that they agree.
    /// </summary>
    [ComImport, Guid("55F7D51F-7969-491D-8FC8-CCF8233940FB"), CoClass(typeof(EncodeAACClass))]
    public interface EncodeAAC : IEncodeAAC
    {
    }
    
    [ComImport, Guid("78C26416-E36E-4B4D-8C2C-B27640F635C2"), CoClass(typeof(EncodeACMClass))]
    public interface EncodeACM : IEncodeACM
    {
    }
    
    [ComImport, Guid("83B8709C-1BD3-4AC2-8C48-E66FB41D9582"), CoClass(typeof(EncodeAIFFClass))]
    public interface EncodeAIFF : IEncodeAIFF
    {
    }
    
    [ComImport, Guid("D3F0C38D-37BD-496E-8C35-5E4E7EFCADA9"), CoClass(typeof(EncodeAUClass))]
    public interface EncodeAU : IEncodeAU
    {
    }
    
    [ComImport, Guid("D714C2BF-76BE-4235-B32E-34D8835BF2EE"), CoClass(typeof(EncodeCAFClass))]
    public interface EncodeCAF : IEncodeCAF
    {
    }
    
    [ComImport, Guid("C1B68ECD-E005-40C0-BDC0-239DCDAAB854"), CoClass(typeof(EncodeFLACClass))]
    public interface EncodeFLAC : IEncodeFLAC
    {
    }
    
    [ComImport, Guid("19B2A3CA-ECFD-4335-8017-26060341E538"), CoClass(typeof(EncodeIRCAMClass))]
    public interface EncodeIRCAM : IEncodeIRCAM
    {
    }
    
    [ComImport, Guid("0DEDB5B9-5E0F-4691-B194-C7772CBF542B"), CoClass(typeof(EncodeMP3Class))]
    public interface EncodeMP3 : IEncodeMP3
    {
    }
    
    [ComImport, Guid("7E413FA4-DA1B-4C1C-A2C4-36F149161D25"), CoClass(typeof(EncodeNISTClass))]
    public interface EncodeNIST : IEncodeNIST
    {
    }
    
    [ComImport, Guid("2299AD6C-4C5E-4E93-9882-CE52030F2D6D"), CoClass(typeof(EncodeOGGClass))]
    public interface EncodeOGG : IEncodeOGG
    {
    }
    
    [ComImport, Guid("235C719A-4567-43E8-897B-BE523EB8EC99"), CoClass(typeof(EncodePAFClass))]
    public interface EncodePAF : IEncodePAF
    {
    }
    
    [ComImport, Guid("8989EFBD-E7A4-48D6-B42C-694527FAD9B1"), CoClass(typeof(EncodePVFClass))]
    public interface EncodePVF : IEncodePVF
    {
    }
    
    [ComImport, Guid("79E4BCA1-E504-4FF5-ABB3-9E5F1F08ADE1"), CoClass(typeof(EncodeRAWClass))]
    public interface EncodeRAW : IEncodeRAW
    {
    }
    
    [ComImport, Guid("F9CAF288-907C-42CB-8918-CA41814FAA25"), CoClass(typeof(EncodeSVXClass))]
    public interface EncodeSVX : IEncodeSVX
    {
    }
    
    [ComImport, Guid("A031BB82-B1DF-4DB7-BD02-F69C5D6871F1"), CoClass(typeof(EncodeVOCClass))]
    public interface EncodeVOC : IEncodeVOC
    {
    }
    
    [ComImport, Guid("E071EA86-F58D-4519-B88C-A7A2C2DCA48A"), CoClass(typeof(EncodeW64Class))]
    public interface EncodeW64 : IEncodeW64
    {
    }
    
    [ComImport, Guid("FC40AB77-ACE8-4B10-B5BC-1E41C565E692"), CoClass(typeof(EncodeWAVClass))]
    public interface EncodeWAV : IEncodeWAV
    {
    }
    
    [ComImport, Guid("769626B5-6C48-4543-B021-30B80F14348B"), CoClass(typeof(EncodeWMAClass))]
    public interface EncodeWMA : IEncodeWMA
    {
    }
    
    /// <summary>
    /// Adds no members beyond IWaveformAnalyzer, so code written against either type reaches the
    /// same calls on the created object.
    /// </summary>
    [ComImport, Guid("E9AB728D-3C35-4704-8C09-60F81DBD5F0A"), CoClass(typeof(WaveformAnalyzerClass))]
    public interface WaveformAnalyzer : IWaveformAnalyzer
    {
    }
}
