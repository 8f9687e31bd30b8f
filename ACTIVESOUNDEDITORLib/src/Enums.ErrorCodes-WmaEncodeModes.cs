namespace ACTIVESOUNDEDITORLib
{
    /// <summary>
    /// The enums after enumEqualizerPresets, written from their callers. A member stands here only
    /// where the code names it, with the value the sibling library's enum of the same name gives;
    /// other values still cross the COM boundary as plain integers.
    /// </summary>
    public enum enumErrorCodes
    {
        ERR_NOERROR = 0,
        ERR_INVALID_FILE = -6,
        ERR_CANNOT_CREATE_FILE = -8,
        ERR_SOUND_NOT_LOADED = -20
    }

    /// <summary>
    /// The FLAC sample sizes: 0 is 8-bit, 1 is 16-bit and 2 is 24-bit.
    /// </summary>
    public enum enumFLACEncodeModes
    {
    }

    public enum enumFilterNames
    {
    }

    public enum enumFilterTypes
    {
    }

    public enum enumLoadingModes
    {
    }

    public enum enumMouseActions
    {
    }

    /// <summary>
    /// SaveAsMP3 sets MP3_ENCODE_CUSTOM, so the switches in CustomString reach the encoder.
    /// </summary>
    public enum enumMp3EncodeModes
    {
        MP3_ENCODE_CUSTOM = 3
    }

    public enum enumOggEncodeModes
    {
    }

    public enum enumRAWEncodeModes
    {
    }

    public enum enumScaleUnits
    {
    }

    public enum enumSoundEditCommands
    {
    }

    public enum enumStoreModes
    {
    }

    public enum enumTrackerCursorModes
    {
    }

    public enum enumVolumeAutomationPosUnits
    {
    }

    public enum enumVolumeCurves
    {
    }

    public enum enumVolumeScales
    {
    }

    public enum enumVstInfo
    {
    }

    public enum enumVstParamInfo
    {
    }

    public enum enumWavEncodeModes
    {
    }

    public enum enumWaveAnalyzerRectangles
    {
    }

    public enum enumWaveformAnalyzerParams
    {
    }

    public enum enumWaveformLineModes
    {
    }

    public enum enumWaveformTypes
    {
    }

    public enum enumWindowTypes
    {
    }

    public enum enumWmaEncodeModes
    {
        WMA_ENCODE_VBR_QUALITY = 0,
        WMA_ENCODE_CBR = 1,
        WMA_ENCODE_PROFILE_STD = 2,
        WMA_ENCODE_CBR_PRO_24 = 4,
        WMA_ENCODE_PROFILE_PRO = 5
    }
}
