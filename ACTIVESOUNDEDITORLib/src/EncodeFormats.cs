namespace ACTIVESOUNDEDITORLib
{
    using System.Runtime.InteropServices;


    /// <summary>
    /// The encoder settings object that _DActiveSoundEditor.EncodeFormats returns, written from what
    /// the program sets before ExportToFile: the output format and, per format, the encoder object
    /// whose settings the export uses. Its Guid and DispIds are not known here, so it is a plain
    /// dispatch interface rather than an imported one.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface EncodeFormats
    {
        enumEncodingFormats FormatToUse { get; set; }
        
        EncodeMP3 MP3 { get; }
        
        EncodeAAC AAC { get; }
        
        EncodeOGG OGG { get; }
        
        EncodeAU AU { get; }
        
        EncodeWAV WAV { get; }
        
        EncodeAIFF AIFF { get; }
        
        EncodeWMA WMA { get; }
        
        EncodeFLAC FLAC { get; }
    }

    // The per-format settings the program sets. The formats with methods from DispId 2 on have one
    // member before them, DispId 1, which is EncodeMode; the MP3, AAC and OGG properties sit in the
    // unnamed DispIds below their methods, in an order not known here, so they carry no DispId.

    public partial interface IEncodeMP3
    {
        enumMp3EncodeModes EncodeMode { get; set; }
        
        string CustomString { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
    }

    public partial interface IEncodeAAC
    {
        enumAacEncodeModes EncodeMode { get; set; }
        
        string CustomString { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
        
        int Quality { get; set; }
        
        bool WrapInMP4 { get; set; }
    }

    public partial interface IEncodeOGG
    {
        enumOggEncodeModes EncodeMode { get; set; }
        
        int Quality { get; set; }
        
        string CustomString { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
    }

    public partial interface IEncodeAU
    {
        [DispId(1)]
        enumAUEncodeModes EncodeMode { get; set; }
    }

    public partial interface IEncodeWAV
    {
        [DispId(1)]
        enumWavEncodeModes EncodeMode { get; set; }
    }

    public partial interface IEncodeAIFF
    {
        [DispId(1)]
        enumAIFFEncodeModes EncodeMode { get; set; }
    }

    public partial interface IEncodeWMA
    {
        [DispId(1)]
        enumWmaEncodeModes EncodeMode { get; set; }
        
        [DispId(2)]
        short ProfileIndex { get; set; }
    }

    public partial interface IEncodeFLAC
    {
        [DispId(1)]
        enumFLACEncodeModes EncodeMode { get; set; }
    }
}
