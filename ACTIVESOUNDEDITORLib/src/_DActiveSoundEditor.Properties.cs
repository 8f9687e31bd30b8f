namespace ACTIVESOUNDEDITORLib
{
    using System.Runtime.InteropServices;


    /// <summary>
    /// The dispatch properties of _DActiveSoundEditor, written from what the ActiveX wrapper reads
    /// and sets through it (names, types and DispIds as the wrapper's properties carry them).
    /// </summary>
    public partial interface _DActiveSoundEditor
    {
        [DispId(4)]
        enumErrorCodes LastError { get; set; }
        
        [DispId(5)]
        WaveformAnalyzer WaveformAnalyzer { get; set; }
        
        [DispId(40)]
        Effects Effects { get; set; }
        
        [DispId(49)]
        EncodeFormats EncodeFormats { get; set; }
        
        [DispId(-515)]
        int hWnd { get; set; }
    }
}
