/*
 * Exposes a creatable COM control as a managed class: new SFCSLogRecvClass() makes the runtime
 * activate the component from the class GUID, and each extern member is forwarded to it by its
 * DispId. Reading uses GetRecCount together with GetRecItemString or GetRecItemInt, which take a
 * record index and a short item code and write the value into a ref argument. Nothing in these
 * declarations enforces an order between the Reset, Add and Make calls. Events raised by the
 * component reach managed handlers through _DSFCSLogRecvEvents_Event.
 */
namespace SFCSLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ClassInterfaceType.None means no class interface is generated, so late-bound clients see
    /// only the implemented interfaces.
    /// </summary>
    [ComSourceInterfacesAttribute(typeof(_DSFCSLogRecvEvents))]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [GuidAttribute("4B067C5B-7226-407F-B29A-5CB60531FB0D")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
    [ComImportAttribute()]
    public class SFCSLogRecvClass : _DSFCSLogRecv, SFCSLogRecv, _DSFCSLogRecvEvents_Event
    {
        /// <summary>
        /// sDlg is a 16-bit COM short, and passing an int needs an explicit cast that keeps only
        /// the low 16 bits, so (short)65537 becomes 1.
        /// </summary>
        [DispId(1)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int Load(short sDlg);
        [DispId(2)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Release();
        [DispId(3)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int Reload(short sDlg);
        [DispId(4)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetRecCount();
        [DispId(5)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetRecItemString(int lRec, short sItem, [MarshalAs(UnmanagedType.BStr)] ref string pGet);
        /// <summary>
        /// plGet is ref, so it must be assigned before the call; afterwards it holds whatever the
        /// component wrote, while the int return is the call's own result.
        /// </summary>
        [DispId(6)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetRecItemInt(int lRec, short sItem, ref int plGet);
        [DispId(7)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ResetDelInfo();
        [DispId(8)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int AddDelInfo([MarshalAs(UnmanagedType.BStr)] string pJobID);
        [DispId(9)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int MakeDelMission();
        [DispId(-552)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AboutBox();
    }
}
