/*
 * Exposes a COM fader component as a creatable .NET class of extern stubs that the runtime
 * forwards to the unmanaged object. Init takes a fade type and the indexes of two players, and
 * PlayListUseSingle takes one player index. Exit takes nothing and returns nothing. The fade-in
 * target volume is read and written as a float whose scale is chosen by an enumVolumeScales
 * argument on each call.
 */
namespace AMP3DJLib {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// new FaderClass() makes the runtime create the COM object with this CLSID. Members are
    /// reached through IFader or Fader, since no class interface is generated, and flag 2 marks the
    /// class as creatable.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("ACD0F855-BE93-404D-9AB9-7A2B78E7C143")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    public class FaderClass : IFader, Fader {
        
        /// <summary>
        /// DispIds in this class start at 16 and must match the component's dispatch ids. The
        /// status comes back as enumErrorCodes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        public virtual extern enumErrorCodes StartManualFading();
        
        /// <summary>
        /// This returns void, so no status is available after the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        public virtual extern void Exit();
        
        /// <summary>
        /// nFadeType is passed as the integer value of its enumFadeTypes member, and both player
        /// indexes are 16-bit shorts.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        public virtual extern enumErrorCodes Init(enumFadeTypes nFadeType, short nIndexPlayerA, short nIndexPlayerB);
        
        /// <summary>
        /// This takes a single short player index and returns enumErrorCodes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        public virtual extern enumErrorCodes PlayListUseSingle(short nPlayer);
        
        /// <summary>
        /// The float is returned directly, with no error code. Pass the same nScaleType to
        /// FadeInTargetVolumeSet so that the value is written back on the scale it was read in.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        public virtual extern float FadeInTargetVolumeGet(enumVolumeScales nScaleType);
        
        /// <summary>
        /// fTargetVolume is interpreted on the scale given by nScaleType, so the same number means
        /// different volumes under different enumVolumeScales values.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        public virtual extern enumErrorCodes FadeInTargetVolumeSet(float fTargetVolume, enumVolumeScales nScaleType);
    }
}
