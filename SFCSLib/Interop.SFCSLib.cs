/*
 * Declares a COM dispatch interface whose members return folder paths, run checks, and read string
 * or int settings looked up by section and key. The interface is ComImport and has no class of its
 * own, so an instance is obtained by casting a COM object that implements it. Every call goes
 * through IDispatch::Invoke using each member's DispId, so the IDs, not the order of declaration,
 * must match the component. Strings come back through ref BSTR parameters, while the int return
 * carries each call's own result.
 */
namespace SFCSLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// FHidden marks the interface as hidden in the type library, and FDispatchable together with
    /// InterfaceIsIDispatch makes every call late-bound by dispatch ID.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("B53308B5-639F-4983-8B18-00D3115C5F1D")]
    [InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _DSFCSEnv
    {
        
        [DispId(1)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int CheckInstall();
        
        [DispId(2)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int CheckSubFolder(int lMode);
        
        [DispId(3)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int CheckServiceStatus();
        
        /// <summary>
        /// pGet is passed in and then overwritten with the BSTR the component returns; C# requires
        /// a ref argument to be assigned before the call.
        /// </summary>
        [DispId(4)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetSfcsFolder([MarshalAs(UnmanagedType.BStr)] ref string pGet);
        
        [DispId(5)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetCtrlFolder([MarshalAs(UnmanagedType.BStr)] ref string pGet);
        
        [DispId(6)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetDataFolder([MarshalAs(UnmanagedType.BStr)] ref string pGet);
        
        [DispId(7)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetSubFolder(int lMode, [MarshalAs(UnmanagedType.BStr)] ref string pGet);
        
        [DispId(8)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetRunInfoString([MarshalAs(UnmanagedType.BStr)] string pSection, [MarshalAs(UnmanagedType.BStr)] string pKey, [MarshalAs(UnmanagedType.BStr)] string pDefault, [MarshalAs(UnmanagedType.BStr)] ref string pGet);
        
        /// <summary>
        /// Unlike GetRunInfoString, the value comes back as the int return itself, with lDefault
        /// passed by value and no ref output.
        /// </summary>
        [DispId(9)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetRunInfoInt([MarshalAs(UnmanagedType.BStr)] string pSection, [MarshalAs(UnmanagedType.BStr)] string pKey, int lDefault);
        
        [DispId(10)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetViewerFolder([MarshalAs(UnmanagedType.BStr)] ref string pGet);
        
        /// <summary>
        /// AboutBox uses the standard negative OLE about-box dispatch ID rather than continuing the
        /// 1 to 10 sequence.
        /// </summary>
        [DispId(-552)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AboutBox();
    }
}
