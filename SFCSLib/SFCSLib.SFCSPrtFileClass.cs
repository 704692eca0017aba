/*
 * Declares a creatable COM control with a Reset, Add and Make sequence. ResetDocInfo takes no
 * arguments, and AddDocInfo takes one document name per call and returns an int. MakePrintMission
 * takes no arguments, so any names it uses are not passed to it directly. Construction activates
 * the component by its class GUID.
 */
namespace SFCSLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    [ComSourceInterfacesAttribute(typeof(_DSFCSPrtFileEvents))]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [GuidAttribute("68789A01-2565-4306-9BDD-203493D6D57C")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
    [ComImportAttribute()]
    public class SFCSPrtFileClass : _DSFCSPrtFile, SFCSPrtFile, _DSFCSPrtFileEvents_Event
    {
        [DispId(1)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ResetDocInfo();
        /// <summary>
        /// Each call passes a single BSTR, so N documents take N calls.
        /// </summary>
        [DispId(2)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int AddDocInfo([MarshalAs(UnmanagedType.BStr)] string pDocName);
        [DispId(3)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int MakePrintMission();
        [DispId(-552)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AboutBox();
    }
}
