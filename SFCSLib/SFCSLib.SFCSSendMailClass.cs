/*
 * Declares a creatable COM control with three Reset and Add pairs, for To addresses, Cc addresses
 * and attachment names, plus a MakeEMailMission call that takes only a subject and a body. Each
 * Add passes one BSTR per call, so several entries take repeated calls, and the Reset members take
 * no arguments. The Make call receives no address or attachment arguments. The class is activated
 * by its GUID, and members are bound by DispId.
 */
namespace SFCSLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    [ComSourceInterfacesAttribute(typeof(_DSFCSSendMailEvents))]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [GuidAttribute("F19C3906-E2E7-4E89-91BF-2909F8503F3B")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
    [ComImportAttribute()]
    public class SFCSSendMailClass : _DSFCSSendMail, SFCSSendMail, _DSFCSSendMailEvents_Event
    {
        [DispId(1)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ResetToInfo();
        /// <summary>
        /// One address goes in per call; the declaration sets no limit on how many calls may be
        /// made.
        /// </summary>
        [DispId(2)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int AddToInfo([MarshalAs(UnmanagedType.BStr)] string pToAddress);
        [DispId(3)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ResetCcInfo();
        [DispId(4)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int AddCcInfo([MarshalAs(UnmanagedType.BStr)] string pCcAddress);
        [DispId(5)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ResetAttachInfo();
        [DispId(6)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int AddAttachInfo([MarshalAs(UnmanagedType.BStr)] string pAttachName);
        /// <summary>
        /// pSubject and pTheBody are the only inputs, and the int return is the call's result.
        /// </summary>
        [DispId(7)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int MakeEMailMission([MarshalAs(UnmanagedType.BStr)] string pSubject, [MarshalAs(UnmanagedType.BStr)] string pTheBody);
        /// <summary>
        /// This uses the standard negative OLE about-box dispatch ID instead of continuing the 1 to
        /// 7 sequence.
        /// </summary>
        [DispId(-552)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AboutBox();
    }
}
