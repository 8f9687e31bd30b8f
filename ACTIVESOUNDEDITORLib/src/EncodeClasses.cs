#pragma warning disable 108, 114, 1591

namespace ACTIVESOUNDEDITORLib {
    /// <summary>
    /// Wrapper for a COM coclass; constructing it with new creates the native object registered
    /// under this CLSID. Every method is extern and implemented by the runtime's COM interop layer,
    /// so there is no managed body to change. The Guid must match the type library exactly, or
    /// creation fails at run time.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.GuidAttribute("3F85C406-66E3-4BC7-BF6F-40D2DD007667")]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class EncodeACMClass : IEncodeACM, EncodeACM {
        /// <summary>
        /// PreserveSig makes the declared return the component's own return value. A failure
        /// therefore comes back as an enumErrorCodes value that the caller has to check; it is not
        /// raised as an exception.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(4)]
        public virtual extern enumErrorCodes InitCodecs();
        
        /// <summary>
        /// Returns int, while the codec index parameters below are short. A count above
        /// short.MaxValue could not be addressed by index.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(5)]
        public virtual extern int GetCodecsCount();
        
        /// <summary>
        /// The DispId values must stay equal to those in the type library, because late-bound
        /// callers dispatch by number. Renaming a method is harmless, but renumbering it breaks
        /// dispatch.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(6)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetCodecDesc(short nCodecIndex);
        
        /// <summary>
        /// Counts the formats of the codec at nCodecIndex, which should lie within GetCodecsCount.
        /// The result bounds nFormatIndex in GetCodecFormatDesc and both WavData methods, all of
        /// which take the pair nCodecIndex and nFormatIndex. The count is an int but the index is a
        /// short, so a codec reporting 40000 formats could only be addressed up to 32767.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(7)]
        public virtual extern int GetCodecFormatsCount(short nCodecIndex);
        
        /// <summary>
        /// The same nCodecIndex and nFormatIndex pair names one format across this method,
        /// GetCodecFormatWavDataLength and GetCodecFormatWavData. Keeping both numbers links a
        /// description shown to a user with the bytes later read for it. For example, codec 2 and
        /// format 5 are passed as 2 and 5 to all three calls.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(8)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetCodecFormatDesc(short nCodecIndex, short nFormatIndex);
        
        /// <summary>
        /// Writes the required buffer size into sizeWavData. Call this first, then pass the same
        /// size to GetCodecFormatWavData with a buffer at least that large.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(9)]
        public virtual extern enumErrorCodes GetCodecFormatWavDataLength(short nCodecIndex, short nFormatIndex, ref int sizeWavData);
        
        /// <summary>
        /// pWavData is a raw address passed as a 32-bit int, and sizeWavData is its length in
        /// bytes. The caller owns the buffer and must keep it fixed in memory for the whole call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(10)]
        public virtual extern enumErrorCodes GetCodecFormatWavData(short nCodecIndex, short nFormatIndex, int pWavData, int sizeWavData);
        
        /// <summary>
        /// Takes the same address and size form as GetCodecFormatWavData, so data read from that
        /// method can be passed back here unchanged.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(11)]
        public virtual extern enumErrorCodes SetCodecFormatWavData(int pWavData, int sizeWavData);
        
        /// <summary>
        /// The URL is marshalled as a BSTR. A failure is reported only through the returned
        /// enumErrorCodes value.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(12)]
        public virtual extern enumErrorCodes DownloadCodecWavFormatFromURL([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string strURL);
    }
    
    /// <summary>
    /// The formats from here to EncodeWAVClass share one pattern: GetEncodeModesCount, then
    /// GetEncodeModeDesc for each index. Only the CLSID and the interfaces differ.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("D165B6D8-E965-4058-9EC5-B7B6B5BFBEEA")]
    public partial class EncodeAIFFClass : IEncodeAIFF, EncodeAIFF {
        /// <summary>
        /// The count is a short, matching the short index that GetEncodeModeDesc takes.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern short GetEncodeModesCount();
        
        /// <summary>
        /// nEncodeModeIndex should lie within the count returned by GetEncodeModesCount. The
        /// returned BSTR is converted to a managed string.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodeModeDesc(short nEncodeModeIndex);
    }
    
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("7370FC6F-D1F4-41BA-8F10-28DAAC13AB1A")]
    public partial class EncodeAUClass : IEncodeAU, EncodeAU {
        /// <summary>
        /// AU uses the same numbering as AIFF, with 2 for this count and 3 for GetEncodeModeDesc,
        /// while DispId 1 belongs to its EncodeMode property in the properties declaration.
        /// Late-bound numbers are resolved per object, so 2 on an AU object reaches only this
        /// method.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern short GetEncodeModesCount();
        
        /// <summary>
        /// No managed check guards nEncodeModeIndex. An index outside the count from
        /// GetEncodeModesCount goes to the component unchanged, and the result is whatever the
        /// component returns. Reading the count first, rather than assuming a fixed number of
        /// modes, keeps the loop matched to this object.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodeModeDesc(short nEncodeModeIndex);
    }
    
    /// <summary>
    /// CAF is a plain class, not partial, so these two methods are its whole managed surface and it
    /// has no EncodeMode property. TypeLibType value 2 is TypeLibTypeFlags.FCanCreate, which
    /// records that the type library marks the coclass as creatable; the object itself is created
    /// through this Guid.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("6DA005B2-EBB5-4A9E-B648-E82408051989")]
    public class EncodeCAFClass : IEncodeCAF, EncodeCAF {
        /// <summary>
        /// PreserveSig means the native method returns the short itself rather than an HRESULT, so
        /// no failure is turned into an exception and the caller only sees the number.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern short GetEncodeModesCount();
        
        /// <summary>
        /// The interop marshaler copies the returned BSTR into a new managed string, so the caller
        /// gets an ordinary string and has nothing to release. Example: a count of 3 from
        /// GetEncodeModesCount leads to three calls here, one per index.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodeModeDesc(short nEncodeModeIndex);
    }
    
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("BA94F4EB-A083-4B7D-A8C1-CCE507EA4913")]
    public partial class EncodeFLACClass : IEncodeFLAC, EncodeFLAC {
        /// <summary>
        /// FLAC takes DispId 2 for the count, and its EncodeMode property holds DispId 1 in the
        /// properties declaration. Storing the count in a short loop variable keeps each index in
        /// the type GetEncodeModeDesc takes, with no narrowing cast.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern short GetEncodeModesCount();
        
        /// <summary>
        /// Only a description string is returned. The EncodeMode property, typed
        /// enumFLACEncodeModes, is a separate member, and nothing declared here maps this short
        /// index onto that enum.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodeModeDesc(short nEncodeModeIndex);
    }
    
    /// <summary>
    /// IRCAM follows the two-method pattern and has no properties or partial part.
    /// ClassInterfaceType.None means no class interface is generated, so callers reach these
    /// members through IEncodeIRCAM and EncodeIRCAM.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("88894901-77C3-42FD-90A4-F3088C836F55")]
    public class EncodeIRCAMClass : IEncodeIRCAM, EncodeIRCAM {
        /// <summary>
        /// The count is a fresh native call every time, because nothing in this wrapper caches it.
        /// Calling it once before a loop avoids a native round trip per iteration.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern short GetEncodeModesCount();
        
        /// <summary>
        /// The only range this wrapper gives for the index is this object's own
        /// GetEncodeModesCount. Indices read from another format's object do not carry over,
        /// because the list belongs to the object that reports it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodeModeDesc(short nEncodeModeIndex);
    }
    
    /// <summary>
    /// MP3 uses DispIds 7 to 10, not the 2 and 3 used by the simpler formats. Each class has its
    /// own numbering, taken from its own interface.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("54626192-5DB3-4880-89D9-7F5FDFD9586F")]
    public partial class EncodeMP3Class : IEncodeMP3, EncodeMP3 {
        /// <summary>
        /// Unlike GetLameEncodingBitratesCountEx, this count takes no nFrequency, so the modes can
        /// be listed before any frequency is chosen.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(7)]
        public virtual extern short GetEncodeModesCount();
        
        /// <summary>
        /// The mode itself is set through the separate EncodeMode property. The short index here
        /// and enumMp3EncodeModes are different types, and no conversion between them is declared.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(8)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodeModeDesc(short nEncodeModeIndex);
        
        /// <summary>
        /// The bitrate list depends on nFrequency. Pass the same frequency to
        /// GetLameEncodingBitrateEx that was used to get this count.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(9)]
        public virtual extern short GetLameEncodingBitratesCountEx(int nFrequency);
        
        /// <summary>
        /// nBitrateIndex indexes the list for this nFrequency only. An index from one frequency is
        /// not valid for another.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(10)]
        public virtual extern int GetLameEncodingBitrateEx(int nFrequency, short nBitrateIndex);
    }
    
    /// <summary>
    /// NIST, like CAF, IRCAM, PAF, PVF, RAW, SVX, VOC and W64, is declared in one piece with no
    /// partial modifier, so its members can change only in this body.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("D6BED10C-9B35-4CE3-B62A-8E7E05123B3E")]
    public class EncodeNISTClass : IEncodeNIST, EncodeNIST {
        /// <summary>
        /// PreserveSig passes the short through exactly as the native method returns it. A count of
        /// zero leaves GetEncodeModeDesc with no index to call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern short GetEncodeModesCount();
        
        /// <summary>
        /// Each call builds a new managed string from the returned BSTR, so repeated calls for the
        /// same index produce separate string objects. Cache the results when a list is shown
        /// repeatedly.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodeModeDesc(short nEncodeModeIndex);
    }
    
    /// <summary>
    /// OGG also starts at DispId 7, so its two methods are not interchangeable by number with the
    /// other formats.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("B8A3550F-AAFC-4F06-B8A1-45D370CD7FDD")]
    public partial class EncodeOGGClass : IEncodeOGG, EncodeOGG {
        /// <summary>
        /// Listing modes does not touch the Quality or EncodeMode properties; those are separate
        /// members, and this call passes no arguments that could set them.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(7)]
        public virtual extern short GetEncodeModesCount();
        
        /// <summary>
        /// DispId 8 pairs with the count at 7. Keeping both numbers unchanged lets late-bound
        /// callers of either method keep working after edits elsewhere in the class.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(8)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodeModeDesc(short nEncodeModeIndex);
    }
    
    /// <summary>
    /// PAF is one of the simple formats: a single-piece class with the count at DispId 2 and the
    /// descriptions at DispId 3, reached through IEncodePAF and EncodePAF because no class
    /// interface is generated.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("5D414BDA-2371-4642-BFA1-CD356F198352")]
    public class EncodePAFClass : IEncodePAF, EncodePAF {
        /// <summary>
        /// Read this count before calling GetEncodeModeDesc. With a count of 0, the loop body never
        /// runs and no description call is made.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern short GetEncodeModesCount();
        
        /// <summary>
        /// nEncodeModeIndex is passed by value as a 16-bit integer. A value from an int counter
        /// must be cast to short, which loses nothing for any value up to 32767, the largest count
        /// the short above can return.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodeModeDesc(short nEncodeModeIndex);
    }
    
    /// <summary>
    /// PVF repeats the PAF layout with its own Guid. Because both are plain classes with no shared
    /// base declared, a PVF object cannot be used where an EncodePAFClass is expected, even though
    /// their members match one for one.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("321BB2F8-5B8C-494A-9318-0C8573E5DC8B")]
    public class EncodePVFClass : IEncodePVF, EncodePVF {
        /// <summary>
        /// No parameters are passed, so the count comes only from the native object behind this
        /// wrapper. Two PVF wrappers created separately each call their own instance.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern short GetEncodeModesCount();
        
        /// <summary>
        /// The returned text comes from the component as it is, and nothing in the wrapper alters
        /// it, so its wording is set natively.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodeModeDesc(short nEncodeModeIndex);
    }
    
    /// <summary>
    /// RAW keeps the simple two-method shape with the implicit constructor. Calling new triggers
    /// COM creation by this CLSID; no managed construction code runs.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("A4FCC38A-CACE-42C7-A3D5-C4013341004D")]
    public class EncodeRAWClass : IEncodeRAW, EncodeRAW {
        /// <summary>
        /// virtual extern lets a subclass override the method, but the base implementation still
        /// forwards to the native object, so the count is never computed in managed code.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern short GetEncodeModesCount();
        
        /// <summary>
        /// For a RAW object that reports 2 modes, two calls here, one per index, list every
        /// description, and each returned string is a new managed copy.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodeModeDesc(short nEncodeModeIndex);
    }
    
    /// <summary>
    /// SVX, like the other one-piece classes, exposes no settings properties in this code; only its
    /// mode list can be read through this wrapper.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("B48DFE7D-DBB7-490E-AD77-15766E96D49C")]
    public class EncodeSVXClass : IEncodeSVX, EncodeSVX {
        /// <summary>
        /// Under PreserveSig there is no exception path: the caller reads the number as the
        /// component returns it and has nothing to catch.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern short GetEncodeModesCount();
        
        /// <summary>
        /// The index is a short on both sides of this pair, so a value counted up to the result of
        /// GetEncodeModesCount can be passed back with no conversion.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodeModeDesc(short nEncodeModeIndex);
    }
    
    /// <summary>
    /// Its shape matches the other simple classes member for member; only the Guid and the two
    /// interface names set it apart.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("91EBAA9D-6E93-4E00-A1F5-0C59B939F5E2")]
    public class EncodeVOCClass : IEncodeVOC, EncodeVOC {
        /// <summary>
        /// Each call crosses into the native component, and nothing is stored on the wrapper
        /// between calls.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern short GetEncodeModesCount();
        
        /// <summary>
        /// Returns the description for one mode of this VOC object. An index taken from another
        /// format's list does not name an entry here, since each object answers from its own list.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodeModeDesc(short nEncodeModeIndex);
    }
    
    /// <summary>
    /// W64 is the last of the one-piece simple classes. Like them, it is created with new and then
    /// queried only through GetEncodeModesCount and GetEncodeModeDesc.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("ABD80F07-8C3E-4666-B576-BF096526521E")]
    public class EncodeW64Class : IEncodeW64, EncodeW64 {
        /// <summary>
        /// The count arrives as a short, so it can be at most 32767.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern short GetEncodeModesCount();
        
        /// <summary>
        /// Descriptions are read by index after the count. With a count of 1, a single call returns
        /// the only entry.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodeModeDesc(short nEncodeModeIndex);
    }
    
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("94DEB28D-0E29-49D0-9808-C93AD33CA6C9")]
    public partial class EncodeWAVClass : IEncodeWAV, EncodeWAV {
        /// <summary>
        /// WAV is partial; its EncodeMode holds DispId 1 in the properties declaration, and this
        /// count takes 2 with the description at 3.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern short GetEncodeModesCount();
        
        /// <summary>
        /// The list is read the same way as for AIFF and AU. Each call returns a separate string,
        /// and the index is not range-checked before it reaches the component.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodeModeDesc(short nEncodeModeIndex);
    }
    
    /// <summary>
    /// WMA lists depend on frequency, channel count and, for CBR, encode mode. Keep the same
    /// arguments between each count call and its matching item call.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.GuidAttribute("83CE4E6E-54FE-4D31-BB12-3047C7B9E4EC")]
    public partial class EncodeWMAClass : IEncodeWMA, EncodeWMA {
        /// <summary>
        /// WMA numbers its encode-mode pair 4 and 5, with EncodeMode and ProfileIndex at 1 and 2 in
        /// the properties declaration.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(4)]
        public virtual extern short GetEncodeModesCount();
        
        /// <summary>
        /// The mode count and descriptions take no frequency or channels, unlike the bitrate,
        /// quality and CBR queries below. The enumWmaEncodeModes value those calls take is a
        /// separate enum type, not this short index.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(5)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodeModeDesc(short nEncodeModeIndex);
        
        /// <summary>
        /// FHidden only hides this method from type-library browsers. It can still be called
        /// normally.
        /// </summary>
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(global::System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(6)]
        public virtual extern short GetEncodingBitratesCountEx(int nFrequency, short nChannels);
        
        /// <summary>
        /// Like GetEncodingBitratesCountEx, it is hidden from browsers but callable. Example: after
        /// GetEncodingBitratesCountEx(44100, 2) returns 4, pass 44100, 2 and an index within those
        /// 4 here; using a count taken at 22050 instead would index a different list.
        /// </summary>
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(global::System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(7)]
        public virtual extern int GetEncodingBitrateEx(int nFrequency, short nChannels, short nBitrateIndex);
        
        /// <summary>
        /// The quality list is keyed by nFrequency and nChannels, the same way as the bitrate list.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(8)]
        public virtual extern short GetEncodingVBRQualitiesCountEx(int nFrequency, short nChannels);
        
        /// <summary>
        /// The third parameter is named nBitrateIndex, but it indexes the VBR quality list returned
        /// by GetEncodingVBRQualitiesCountEx.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(9)]
        public virtual extern int GetEncodingVBRQualityEx(int nFrequency, short nChannels, short nBitrateIndex);
        
        /// <summary>
        /// DispId 10 is skipped here, so the numbers are not contiguous. Keep each DispId as
        /// declared.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(11)]
        public virtual extern short GetEncodingProfileCount();
        
        /// <summary>
        /// Returns the profile description. The ref parameters are written by the component with
        /// that profile's frequency, channels, info value and encode mode, so their incoming values
        /// serve only as storage.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(12)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodingProfileInfo(short nIndexProfile, ref int nFrequency, ref short nChannels, ref int nInfo, ref enumWmaEncodeModes nEncodeMode);
        
        /// <summary>
        /// The count depends on nEncodeMode as well as on the format. A count for one mode does not
        /// apply to another.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(13)]
        public virtual extern short GetEncodingCBRCount(int nFrequency, short nChannels, enumWmaEncodeModes nEncodeMode);
        
        /// <summary>
        /// Takes the same three arguments as GetEncodingCBRCount plus nBitrateIndex, and returns
        /// the int entry from that CBR list. Example: if GetEncodingCBRCount(44100, 2, mode)
        /// returns 3, call this with 44100, 2, the same mode and one of those 3 indices.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(14)]
        public virtual extern int GetEncodingCBR(int nFrequency, short nChannels, enumWmaEncodeModes nEncodeMode, short nBitrateIndex);
        
        /// <summary>
        /// Counts the list read by GetEncodingProfileProInfo. It takes no arguments, unlike the
        /// bitrate and quality counts, so profiles can be listed before frequency and channels are
        /// known; each profile reports its own values through the ref parameters.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(15)]
        public virtual extern short GetEncodingProfileProCount();
        
        /// <summary>
        /// This matches GetEncodingProfileInfo but also returns nBitsPerSample. nIndexProfile
        /// should come from GetEncodingProfileProCount, not GetEncodingProfileCount.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispIdAttribute(16)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetEncodingProfileProInfo(short nIndexProfile, ref int nFrequency, ref short nChannels, ref short nBitsPerSample, ref int nInfo, ref enumWmaEncodeModes nEncodeMode);
    }
}
#pragma warning restore 1591
