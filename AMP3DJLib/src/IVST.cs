/*
 * Declares the dispatch interface through which managed code drives VST plug-ins hosted by a COM
 * component, keyed by a short player number and an int plug-in identifier. Load takes a file path
 * and returns an int, and every other member takes an int nIdVST, so callers keep that value
 * between calls; Free is the only member that takes no player. Most members report status as an
 * enumErrorCodes value instead of a managed exception, and the program and parameter members
 * address values by short program and parameter indexes whose valid ranges the COM side decides.
 */
namespace AMP3DJLib
{
  using System.Runtime.CompilerServices;
  using System.Runtime.InteropServices;
  
  
  /// <summary>
  /// InterfaceType(2) is ComInterfaceType.InterfaceIsIDispatch and TypeLibType(4096) is the
  /// dispatchable flag, so every call goes through IDispatch.Invoke with the DispId, not the C#
  /// method name, selecting the member; the Guid must match the component's interface for the cast
  /// to succeed.
  /// </summary>
  [Guid("CC44932D-E1AE-410D-8FC1-BBA2ED24FCDC")]
  [TypeLibType(4096)]
  [InterfaceType(2)]
  [ComImport()]
  public interface IVST
  {
    
    /// <summary>
    /// PreserveSig keeps the declared return type as the call's result, so the int or
    /// enumErrorCodes comes back as a plain value the caller must inspect; the path string is
    /// marshalled to the component as a BSTR.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1)]
    int Load(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(2)]
    AMP3DJLib.enumErrorCodes Free(int nIdVST);
    
    /// <summary>
    /// pParamData carries a memory address as a plain int rather than a typed structure, so the
    /// marshaler copies nothing behind it and the caller owns, sizes and lays out that block.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(3)]
    AMP3DJLib.enumErrorCodes GetInfo(short nPlayer, int nIdVST, int pParamData);
    
    /// <summary>
    /// The component's BSTR result is turned into a managed string by the marshaler, and nInfo
    /// chooses which piece of information is returned.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.BStr)]
    [DispId(4)]
    string GetInfoString(short nPlayer, int nIdVST, AMP3DJLib.enumVstInfo nInfo);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(5)]
    AMP3DJLib.enumErrorCodes Enable(short nPlayer, int nIdVST, AMP3DJLib.enumBoolean bEnable, int nPriority);
    
    /// <summary>
    /// hWndParent is a window handle passed as a 32-bit OLE_HANDLE int, with leftPos and topPos
    /// giving the position; EditorMove takes the same position pair without the show flag or
    /// parent.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(6)]
    AMP3DJLib.enumErrorCodes EditorShow(short nPlayer, int nIdVST, AMP3DJLib.enumBoolean bShow, [ComAliasName("stdole.OLE_HANDLE")] int hWndParent, int leftPos, int topPos);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(7)]
    AMP3DJLib.enumErrorCodes EditorMove(short nPlayer, int nIdVST, int leftPos, int topPos);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(8)]
    AMP3DJLib.enumErrorCodes EditorGetInfo(short nPlayer, int nIdVST, int pParamData);
    
    /// <summary>
    /// The count comes back as a short, the same type as the nProgramIndex argument taken by
    /// ProgramSetCurrent and the ProgramParam and ProgramName members.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(9)]
    short ProgramsGetCount(short nPlayer, int nIdVST);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(10)]
    short ProgramGetCurrent(short nPlayer, int nIdVST);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(11)]
    AMP3DJLib.enumErrorCodes ProgramSetCurrent(short nPlayer, int nIdVST, short nProgramIndex);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(12)]
    short ProgramParamsGetCount(short nPlayer, int nIdVST, short nProgramIndex);
    
    /// <summary>
    /// The caller's float is passed by reference and receives the value, while the return carries
    /// the status, so check that status before using pValue; ProgramParamGetValue below follows the
    /// same pattern.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(13)]
    AMP3DJLib.enumErrorCodes ProgramParamGetDefaultValue(short nPlayer, int nIdVST, short nProgramIndex, short nParamIndex, ref float pValue);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(14)]
    AMP3DJLib.enumErrorCodes ProgramParamGetValue(short nPlayer, int nIdVST, short nProgramIndex, short nParamIndex, ref float pValue);
    
    /// <summary>
    /// The setter takes the float by value, so nothing is written back to the caller; the result is
    /// only the status code.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(15)]
    AMP3DJLib.enumErrorCodes ProgramParamSetValue(short nPlayer, int nIdVST, short nProgramIndex, short nParamIndex, float fValue);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.BStr)]
    [DispId(16)]
    string ProgramParamGetInfo(short nPlayer, int nIdVST, short nProgramIndex, short nParamIndex, AMP3DJLib.enumVstParamInfo nInfo);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.BStr)]
    [DispId(17)]
    string ProgramNameGet(short nPlayer, int nIdVST, short nProgramIndex);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(18)]
    AMP3DJLib.enumErrorCodes ProgramNameSet(short nPlayer, int nIdVST, short nProgramIndex, [MarshalAs(UnmanagedType.BStr)] string strName);
    
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(19)]
    AMP3DJLib.enumErrorCodes Flush(short nPlayer, int nIdVST);
  }
}
