/*
 * Declares the late-bound encoder interfaces that the editor exposes for each output format. Each
 * one lists its encode modes as a count plus a description, looked up by a short index from 0 to
 * the count minus one. The partial interfaces merge with the property halves declared beside
 * EncodeFormats, so each pair shares one Guid and one DispId space, and their numbers must not
 * collide. IEncodeACM instead walks codecs and their formats by a pair of indexes and moves format
 * data through a length query and a buffer call. IEncodeWMA adds bitrate, quality and profile
 * lists keyed by frequency and channels.
 */
namespace ACTIVESOUNDEDITORLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Members are reached by name and DispId through IDispatch. Each DispId must match the
    /// component's type library exactly, because declaration order does not decide which method
    /// runs.
    /// </summary>
    [ComImport, Guid("55F7D51F-7969-491D-8FC8-CCF8233940FB"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public partial interface IEncodeAAC
    {
        /// <summary>
        /// Valid mode indexes run from 0 to this count minus one. The index is a short, so a count
        /// above 32767 cannot be fully walked.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(5)]
        short GetEncodeModesCount();
        /// <summary>
        /// Returns the BStr description for one mode as a managed string. The index must lie within
        /// the range its count gives: a count of 4 allows 0 to 3.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(6)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
    }

    /// <summary>
    /// Codec enumeration for ACM. It is not partial and has no property half, and its methods begin
    /// at DispId 4, so DispIds 1 to 3 have no member on this interface.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("78C26416-E36E-4B4D-8C2C-B27640F635C2")]
    public interface IEncodeACM
    {
        /// <summary>
        /// Returns an enumErrorCodes. Test the result against ERR_NOERROR (0) rather than against
        /// single named failures, because codes without a named member still arrive as other values
        /// of the enum.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(4)]
        enumErrorCodes InitCodecs();
        /// <summary>
        /// The count is an int, but every codec index parameter is a short, so a count above 32767
        /// leaves codecs that no call here can address.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(5)]
        int GetCodecsCount();
        /// <summary>
        /// nCodecIndex runs from 0 to GetCodecsCount minus one.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(6)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetCodecDesc(short nCodecIndex);
        /// <summary>
        /// Formats are counted per codec, so a format index means something only together with the
        /// codec index it was counted under.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(7)]
        int GetCodecFormatsCount(short nCodecIndex);
        /// <summary>
        /// Both indexes come from the two counts: for codec index c, nFormatIndex runs from 0 to
        /// GetCodecFormatsCount(c) minus one.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(8)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetCodecFormatDesc(short nCodecIndex, short nFormatIndex);
        /// <summary>
        /// Writes the byte size of the chosen format's data into sizeWavData. The buffer for
        /// GetCodecFormatWavData must be at least that size, and the same value is passed as that
        /// call's sizeWavData.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(9)]
        enumErrorCodes GetCodecFormatWavDataLength(short nCodecIndex, short nFormatIndex, ref int sizeWavData);
        /// <summary>
        /// pWavData carries the buffer address as an int. The caller allocates at least sizeWavData
        /// bytes and keeps them at a fixed address until the call returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(10)]
        enumErrorCodes GetCodecFormatWavData(short nCodecIndex, short nFormatIndex, int pWavData, int sizeWavData);
        /// <summary>
        /// Takes an address and size in the same form as GetCodecFormatWavData, so the bytes read
        /// back there can be handed to this call.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(11)]
        enumErrorCodes SetCodecFormatWavData(int pWavData, int sizeWavData);
        /// <summary>
        /// The URL goes over as a BStr, and the returned code is the only result of the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(12)]
        enumErrorCodes DownloadCodecWavFormatFromURL([MarshalAs(UnmanagedType.BStr)] string strURL);
    }

    [ComImport, Guid("83B8709C-1BD3-4AC2-8C48-E66FB41D9582"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public partial interface IEncodeAIFF
    {
        /// <summary>
        /// Starts at DispId 2 because EncodeMode holds DispId 1 in the property half of this
        /// interface. A member added there at 2 or 3 would clash with these two methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        short GetEncodeModesCount();
        /// <summary>
        /// Call GetEncodeModesCount first, then ask for each description from 0 to the count minus
        /// one.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
    }

    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("D3F0C38D-37BD-496E-8C35-5E4E7EFCADA9"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public partial interface IEncodeAU
    {
        /// <summary>
        /// AU follows the same numbering as AIFF: EncodeMode is DispId 1, then the count and the
        /// description.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        short GetEncodeModesCount();
        /// <summary>
        /// A negative short index lies outside 0 to the count minus one.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
    }

    /// <summary>
    /// Not partial, so no member with DispId 1 is declared on this interface, and only the mode
    /// enumeration can be called through it.
    /// </summary>
    [ComImport, Guid("D714C2BF-76BE-4235-B32E-34D8835BF2EE"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IEncodeCAF
    {
        /// <summary>
        /// Returns the number of modes that GetEncodeModeDesc can describe.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        short GetEncodeModesCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
    }

    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("C1B68ECD-E005-40C0-BDC0-239DCDAAB854")]
    public partial interface IEncodeFLAC
    {
        /// <summary>
        /// FLAC uses DispIds 2 and 3 after its EncodeMode at DispId 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        short GetEncodeModesCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
    }

    /// <summary>
    /// Has the same shape as IEncodeCAF: no property half, with only the mode count and
    /// description.
    /// </summary>
    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("19B2A3CA-ECFD-4335-8017-26060341E538")]
    public interface IEncodeIRCAM
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        short GetEncodeModesCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
    }

    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("0DEDB5B9-5E0F-4691-B194-C7772CBF542B"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public partial interface IEncodeMP3
    {
        /// <summary>
        /// DispIds 7 and 8 here, not 2 and 3, because the lower DispIds belong to the MP3
        /// properties in the other half.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(7)]
        short GetEncodeModesCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(8)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
        /// <summary>
        /// The count depends on nFrequency, so it has to be taken again whenever the frequency
        /// changes.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(9)]
        short GetLameEncodingBitratesCountEx(int nFrequency);
        /// <summary>
        /// Pass the same nFrequency as to the count call, with nBitrateIndex from 0 to that count
        /// minus one. The bitrate comes back as an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(10)]
        int GetLameEncodingBitrateEx(int nFrequency, short nBitrateIndex);
    }

    /// <summary>
    /// Like the other formats without a property half, this starts its methods at DispId 2.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("7E413FA4-DA1B-4C1C-A2C4-36F149161D25")]
    public interface IEncodeNIST
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        short GetEncodeModesCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
    }

    [ComImport, Guid("2299AD6C-4C5E-4E93-9882-CE52030F2D6D"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public partial interface IEncodeOGG
    {
        /// <summary>
        /// Uses the same numbering as MP3: the properties of the other half sit below DispId 7.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(7)]
        short GetEncodeModesCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(8)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
    }

    /// <summary>
    /// Has only the mode count and description, at DispIds 2 and 3.
    /// </summary>
    [ComImport, Guid("235C719A-4567-43E8-897B-BE523EB8EC99"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IEncodePAF
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        short GetEncodeModesCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
    }

    [ComImport, Guid("8989EFBD-E7A4-48D6-B42C-694527FAD9B1"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IEncodePVF
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        short GetEncodeModesCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
    }

    /// <summary>
    /// Has the same two-method layout as the other formats without properties.
    /// </summary>
    [ComImport, Guid("79E4BCA1-E504-4FF5-ABB3-9E5F1F08ADE1"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IEncodeRAW
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        short GetEncodeModesCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
    }

    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("F9CAF288-907C-42CB-8918-CA41814FAA25"), TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface IEncodeSVX
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        short GetEncodeModesCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
    }

    [ComImport, Guid("A031BB82-B1DF-4DB7-BD02-F69C5D6871F1"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IEncodeVOC
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        short GetEncodeModesCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
    }

    /// <summary>
    /// The count comes first, then a description for each index below it.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("E071EA86-F58D-4519-B88C-A7A2C2DCA48A")]
    public interface IEncodeW64
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        short GetEncodeModesCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
    }

    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("FC40AB77-ACE8-4B10-B5BC-1E41C565E692")]
    public partial interface IEncodeWAV
    {
        /// <summary>
        /// WAV takes DispIds 2 and 3 like AIFF and AU, with its EncodeMode at DispId 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        short GetEncodeModesCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
    }

    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("769626B5-6C48-4543-B021-30B80F14348B"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public partial interface IEncodeWMA
    {
        /// <summary>
        /// Neither half declares DispId 3: EncodeMode and ProfileIndex hold 1 and 2, and these
        /// methods start at 4.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(4)]
        short GetEncodeModesCount();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodeModeDesc(short nEncodeModeIndex);
        /// <summary>
        /// This member is hidden in the type library but can still be called by DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(6), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        short GetEncodingBitratesCountEx(int nFrequency, short nChannels);
        /// <summary>
        /// Pair this with GetEncodingBitratesCountEx, using the same frequency and channel count.
        /// nBitrateIndex runs from 0 to that count minus one.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(7), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        int GetEncodingBitrateEx(int nFrequency, short nChannels, short nBitrateIndex);
        /// <summary>
        /// Counts the VBR qualities for one frequency and channel combination, in the same way the
        /// bitrate list is counted.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(8)]
        short GetEncodingVBRQualitiesCountEx(int nFrequency, short nChannels);
        /// <summary>
        /// The index is named nBitrateIndex, but here it selects a VBR quality, bounded by
        /// GetEncodingVBRQualitiesCountEx for the same frequency and channels.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(9)]
        int GetEncodingVBRQualityEx(int nFrequency, short nChannels, short nBitrateIndex);
        /// <summary>
        /// No member has DispId 10, so the profile calls resume at 11.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(11)]
        short GetEncodingProfileCount();
        /// <summary>
        /// Returns the profile description and fills frequency, channels, nInfo and encode mode
        /// through the ref parameters. nIndexProfile runs from 0 to GetEncodingProfileCount minus
        /// one.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(12)]
        string GetEncodingProfileInfo(short nIndexProfile, ref int nFrequency, ref short nChannels, ref int nInfo, ref enumWmaEncodeModes nEncodeMode);
        /// <summary>
        /// The CBR list is keyed by frequency, channels and mode together, so changing any of the
        /// three requires a new count.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(13)]
        short GetEncodingCBRCount(int nFrequency, short nChannels, enumWmaEncodeModes nEncodeMode);
        /// <summary>
        /// Pass the same three keys as to GetEncodingCBRCount, with an index inside that count.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(14)]
        int GetEncodingCBR(int nFrequency, short nChannels, enumWmaEncodeModes nEncodeMode, short nBitrateIndex);
        /// <summary>
        /// Counts the pro profiles, whose info call also returns bits per sample through a ref
        /// parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(15)]
        short GetEncodingProfileProCount();
        /// <summary>
        /// DispId 0x10 is 16, which follows on from DispId 15 above.
        /// </summary>
        [DispId(0x10), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetEncodingProfileProInfo(short nIndexProfile, ref int nFrequency, ref short nChannels, ref short nBitsPerSample, ref int nInfo, ref enumWmaEncodeModes nEncodeMode);
    }
}
