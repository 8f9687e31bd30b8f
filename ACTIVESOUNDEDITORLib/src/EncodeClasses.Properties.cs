/*
 * Adds the encoder settings as properties to the partial COM wrapper classes, one block per
 * format, next to the methods declared with each class. Every accessor is extern with
 * InternalCall, so each get or set calls into the native object through COM interop. No managed
 * field stores any of these values, and a read returns whatever the component reports.
 */
namespace ACTIVESOUNDEDITORLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;


    // The per-format settings of the runtime-callable wrappers, as their interfaces declare them.

    public partial class EncodeMP3Class
    {
        /// <summary>
        /// The enum crosses as its underlying integer, and C# accepts any integer cast to the enum,
        /// so a value outside its named members is not rejected on the managed side.
        /// </summary>
        public virtual extern enumMp3EncodeModes EncodeMode { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// Each get converts the returned BSTR into a new managed string, and each set converts the
        /// string into a BSTR for the call.
        /// </summary>
        public virtual extern string CustomString { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: MarshalAs(UnmanagedType.BStr)] set; }
    }

    public partial class EncodeAACClass
    {
        public virtual extern enumAacEncodeModes EncodeMode { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        public virtual extern string CustomString { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: MarshalAs(UnmanagedType.BStr)] set; }
        
        /// <summary>
        /// A plain int with no range checked in managed code; any limit is up to the native
        /// component.
        /// </summary>
        public virtual extern int Quality { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// With no MarshalAs, this bool uses the COM interop default, VARIANT_BOOL.
        /// </summary>
        public virtual extern bool WrapInMP4 { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
    }

    public partial class EncodeOGGClass
    {
        public virtual extern enumOggEncodeModes EncodeMode { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        public virtual extern int Quality { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        public virtual extern string CustomString { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: MarshalAs(UnmanagedType.BStr)] set; }
    }

    public partial class EncodeAUClass
    {
        /// <summary>
        /// DispId 1 is the number late-bound callers use for EncodeMode; the AU methods declared
        /// with the class take 2 and 3.
        /// </summary>
        [DispId(1)]
        public virtual extern enumAUEncodeModes EncodeMode { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
    }

    public partial class EncodeWAVClass
    {
        [DispId(1)]
        public virtual extern enumWavEncodeModes EncodeMode { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
    }

    public partial class EncodeAIFFClass
    {
        [DispId(1)]
        public virtual extern enumAIFFEncodeModes EncodeMode { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
    }

    public partial class EncodeWMAClass
    {
        [DispId(1)]
        public virtual extern enumWmaEncodeModes EncodeMode { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        
        /// <summary>
        /// A short, the same width as nIndexProfile in GetEncodingProfileInfo and
        /// GetEncodingProfileProInfo.
        /// </summary>
        [DispId(2)]
        public virtual extern short ProfileIndex { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
    }

    public partial class EncodeFLACClass
    {
        [DispId(1)]
        public virtual extern enumFLACEncodeModes EncodeMode { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
    }
}
