/*
 * Declares a creatable COM control whose extern members add recipient and document entries, set up
 * and terminate a printer, and run several Make calls. Recipient and document data go in one call
 * at a time through AddSendInfo or AddSendInfoEx and through AddDocInfo, and each group has a
 * matching Reset that takes no arguments. The Make calls take only cover, font, folder and user
 * strings and receive no recipient or document arguments. Every member is bound by its DispId, and
 * each int return carries that call's result.
 */
namespace SFCSLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    [ComSourceInterfacesAttribute(typeof(_DSFCSSendFaxEvents))]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [GuidAttribute("D073E414-9992-4C02-9C5B-BF771408804C")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
    [ComImportAttribute()]
    public class SFCSSendFaxClass : _DSFCSSendFax, SFCSSendFax, _DSFCSSendFaxEvents_Event
    {
        [DispId(1)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ResetSendInfo();
        /// <summary>
        /// This takes fifteen parameters in a fixed order: twelve BSTR strings, then three 16-bit
        /// shorts. All the strings share one type, so swapped string arguments still compile.
        /// </summary>
        [DispId(2)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int AddSendInfo([MarshalAs(UnmanagedType.BStr)] string pFax, [MarshalAs(UnmanagedType.BStr)] string pCompany, [MarshalAs(UnmanagedType.BStr)] string pDivision, [MarshalAs(UnmanagedType.BStr)] string pPosition, [MarshalAs(UnmanagedType.BStr)] string pName, [MarshalAs(UnmanagedType.BStr)] string pTitle, [MarshalAs(UnmanagedType.BStr)] string pTelephone, [MarshalAs(UnmanagedType.BStr)] string pZipCode, [MarshalAs(UnmanagedType.BStr)] string pAddress1, [MarshalAs(UnmanagedType.BStr)] string pAddress2, [MarshalAs(UnmanagedType.BStr)] string pFCode, [MarshalAs(UnmanagedType.BStr)] string pFreeArea, short sSpeed, short sComp, short sEcm);
        [DispId(3)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ResetDocInfo();
        [DispId(4)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int AddDocInfo([MarshalAs(UnmanagedType.BStr)] string pDocName);
        /// <summary>
        /// This returns nothing, so no status comes back from setting the parameter.
        /// </summary>
        [DispId(5)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetDocInfoParam(short sParam);
        /// <summary>
        /// This takes only four strings; no recipient or document data is passed here.
        /// </summary>
        [DispId(6)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int MakeSendMission([MarshalAs(UnmanagedType.BStr)] string pCoverName, [MarshalAs(UnmanagedType.BStr)] string pUserInfo, [MarshalAs(UnmanagedType.BStr)] string pUserID, [MarshalAs(UnmanagedType.BStr)] string pAcount);
        /// <summary>
        /// The first fifteen parameters match AddSendInfo in the same order. They are followed by
        /// sLine, sPriority and the pTime string, eighteen in all.
        /// </summary>
        [DispId(7)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int AddSendInfoEx([MarshalAs(UnmanagedType.BStr)] string pFax, [MarshalAs(UnmanagedType.BStr)] string pCompany, [MarshalAs(UnmanagedType.BStr)] string pDivision, [MarshalAs(UnmanagedType.BStr)] string pPosition, [MarshalAs(UnmanagedType.BStr)] string pName, [MarshalAs(UnmanagedType.BStr)] string pTitle, [MarshalAs(UnmanagedType.BStr)] string pTelephone, [MarshalAs(UnmanagedType.BStr)] string pZipCode, [MarshalAs(UnmanagedType.BStr)] string pAddress1, [MarshalAs(UnmanagedType.BStr)] string pAddress2, [MarshalAs(UnmanagedType.BStr)] string pFCode, [MarshalAs(UnmanagedType.BStr)] string pFreeArea, short sSpeed, short sComp, short sEcm, short sLine, short sPriority, [MarshalAs(UnmanagedType.BStr)] string pTime);
        [DispId(8)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int SetupPrinter([MarshalAs(UnmanagedType.BStr)] string pFolder, [MarshalAs(UnmanagedType.BStr)] string pFileName);
        /// <summary>
        /// This is the only member in the class that returns a string: the BSTR is the return value
        /// itself, with no int status.
        /// </summary>
        [DispId(9)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string TerminatePrinter();
        /// <summary>
        /// This matches MakeSendMission with pFontName and sFontSize inserted after pCoverName. A
        /// size above 32767 cannot be passed, and an int cast to short keeps only its low 16 bits.
        /// </summary>
        [DispId(10)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int MakeSendMissionEx([MarshalAs(UnmanagedType.BStr)] string pCoverName, [MarshalAs(UnmanagedType.BStr)] string pFontName, short sFontSize, [MarshalAs(UnmanagedType.BStr)] string pUserInfo, [MarshalAs(UnmanagedType.BStr)] string pUserID, [MarshalAs(UnmanagedType.BStr)] string pAcount);
        /// <summary>
        /// This starts with pTransFile and then has the cover, font and user parameters of
        /// MakeSendMissionEx, but it has no pAcount.
        /// </summary>
        [DispId(11)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int MakeTransFileForMailToFax([MarshalAs(UnmanagedType.BStr)] string pTransFile, [MarshalAs(UnmanagedType.BStr)] string pCoverName, [MarshalAs(UnmanagedType.BStr)] string pFontName, short sFontSize, [MarshalAs(UnmanagedType.BStr)] string pUserInfo, [MarshalAs(UnmanagedType.BStr)] string pUserID);
        /// <summary>
        /// This takes MakeSendMissionEx's six parameters in the same order with pSharedFolder
        /// prepended, seven in all.
        /// </summary>
        [DispId(12)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int MakeSendMissionToSharedFolder([MarshalAs(UnmanagedType.BStr)] string pSharedFolder, [MarshalAs(UnmanagedType.BStr)] string pCoverName, [MarshalAs(UnmanagedType.BStr)] string pFontName, short sFontSize, [MarshalAs(UnmanagedType.BStr)] string pUserInfo, [MarshalAs(UnmanagedType.BStr)] string pUserID, [MarshalAs(UnmanagedType.BStr)] string pAcount);
        [DispId(-552)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AboutBox();
    }
}
