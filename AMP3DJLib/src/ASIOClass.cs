/*
 * Managed wrapper for a native COM component that lists ASIO audio devices, starts and stops them,
 * routes players and input channels to device channels, and reads or sets volumes and latency. The
 * class holds no managed state: each method is an extern stub that the runtime forwards to the
 * native object created for this class. Devices are chosen by a short index on every call, so
 * callers usually read DeviceGetCount first and pass indices from 0 up to one less than that
 * count. Start, stop, routing and volume setters report their outcome as an enumErrorCodes value
 * instead of throwing.
 */
namespace AMP3DJLib {
    /// <summary>
    /// Because of ComImport and the Guid, constructing this class with new asks COM to create the
    /// object registered under that class ID, and creation fails if nothing is registered.
    /// ClassInterface value 0 means no class interface is generated, and TypeLibType value 2 marks
    /// the class as creatable.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.ClassInterface(((System.Int16)(0)))]
    [System.Runtime.InteropServices.Guid("5A0A991E-8742-4376-95A5-CDAF1E4936DF")]
    [System.Runtime.InteropServices.TypeLibType(((System.Int16)(2)))]
    public class ASIOClass : IASIO, ASIO {
        
        /// <summary>
        /// PreserveSig keeps the declared return value as the call result instead of turning it
        /// into an exception, so every caller must inspect what comes back. DispId 1 is the
        /// dispatch identifier that late-bound callers use to reach this same method.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1)]
        public virtual extern short DeviceGetCount();
        
        /// <summary>
        /// The native side returns a BSTR, which the marshaler copies into a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(2)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string DeviceGetDesc(short nDeviceIndex);
        
        /// <summary>
        /// nChannelMode and nOutputChannelFirst together choose which output channels the device
        /// opens, starting at nOutputChannelFirst. Check the returned enumErrorCodes before routing
        /// players or setting volumes on this device.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(3)]
        public virtual extern enumErrorCodes DeviceStart(short nDeviceIndex, int nSampleRate, enumAsioChannelModes nChannelMode, short nOutputChannelFirst);
        
        /// <summary>
        /// Stops a device opened with DeviceStart. DeviceIsStarted reports the device's state
        /// between these two calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(4)]
        public virtual extern enumErrorCodes DeviceStop(short nDeviceIndex);
        
        /// <summary>
        /// Takes a device index and returns a number in a separate output numbering.
        /// DeviceGetIndexFromOutput converts in the other direction.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(5)]
        public virtual extern short DeviceGetOutputIndex(short nDeviceIndex);
        
        /// <summary>
        /// bInputChannel uses enumBoolean rather than bool, so the same call counts either the
        /// input side or the output side of the device.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(6)]
        public virtual extern short DeviceGetChannelsCount(short nDeviceIndex, enumBoolean bInputChannel);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(7)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string DeviceGetChannelDesc(short nDeviceIndex, short nChannelIndex, enumBoolean bInputChannel);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(8)]
        public virtual extern enumErrorCodes ControlPanelDisplay(short nDeviceIndex);
        
        /// <summary>
        /// Connects a block of nTotalChannels input channels, starting at nFirstChannel on the
        /// given device, to player nPlayer.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(9)]
        public virtual extern enumErrorCodes AttachInputChannelToPlayer(short nPlayer, short nDeviceIndex, short nFirstChannel, short nTotalChannels);
        
        /// <summary>
        /// The value that comes back is expressed in the scale named by nScaleType. Use the same
        /// scale when passing a value to DeviceMasterVolumeSet, or the number means something
        /// different.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(10)]
        public virtual extern float DeviceMasterVolumeGet(short nDeviceIndex, enumBoolean bInputChannel, enumVolumeScales nScaleType);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(11)]
        public virtual extern enumErrorCodes DeviceMasterVolumeSet(short nDeviceIndex, enumBoolean bInputChannel, float fVolume, enumVolumeScales nScaleType);
        
        /// <summary>
        /// Works like the master volume pair but addresses one channel, chosen by nChannelIndex, on
        /// the chosen side of the device.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(12)]
        public virtual extern float DeviceChannelVolumeGet(short nDeviceIndex, short nChannelIndex, enumBoolean bInputChannel, enumVolumeScales nScaleType);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(13)]
        public virtual extern enumErrorCodes DeviceChannelVolumeSet(short nDeviceIndex, short nChannelIndex, enumBoolean bInputChannel, float fVolume, enumVolumeScales nScaleType);
        
        /// <summary>
        /// Takes a number in the output numbering and returns a device index, the reverse of what
        /// DeviceGetOutputIndex does.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(14)]
        public virtual extern short DeviceGetIndexFromOutput(short nOutputIndex);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(15)]
        public virtual extern int DeviceLatencyGet(short nDeviceIndex, enumBoolean bInputChannel);
        
        /// <summary>
        /// PlayerOutputChannelSet and PlayerOutputChannelGet store and read back the output channel
        /// used by one player.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(16)]
        public virtual extern enumErrorCodes PlayerOutputChannelSet(short nPlayer, short nChannelIndex);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(17)]
        public virtual extern short PlayerOutputChannelGet(short nPlayer);
        
        /// <summary>
        /// The bool result is marshaled from the native return value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(18)]
        public virtual extern bool DeviceIsStarted(short nDeviceIndex);
        
        /// <summary>
        /// Like DeviceGetDesc, this returns a BSTR that is copied into a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(19)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string DeviceGetDriverPathname(short nDeviceIndex);
    }
}
