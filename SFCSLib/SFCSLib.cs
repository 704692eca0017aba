/*
 * Declares managed COM interop types for the SFCS library. There are eight pairs of classes, each
 * made of a sink helper and an event provider. Each sink helper implements one events interface.
 * Each event provider wraps a COM object and looks up the connection point for one fixed interface
 * ID. The constructor only stores the container; Init then fills in the connection point and an
 * empty list for sink helpers. Three imported COM classes close the file, and their extern methods
 * forward straight to the native object. Those methods hand back int results unchanged and return
 * strings through two-way BSTR parameters.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using System.Security.Permissions;
namespace SFCSLib
{
	/// <summary>
	/// ClassInterfaceType.None means no class interface is generated. COM clients therefore reach
	/// an instance only through the interfaces it implements, here _DSFCSLogSnedEvents.
	/// </summary>
	[ClassInterfaceAttribute(ClassInterfaceType.None)]
	public sealed class _DSFCSLogSnedEvents_SinkHelper : _DSFCSLogSnedEvents
	{
		#region Public Fields
		/// <summary>
		/// Starts at 0 and is public so other code can store and read back an int alongside the
		/// helper. Nothing in this class changes it after construction.
		/// </summary>
		public int m_dwCookie;
		#endregion

		#region Constructors
		/// <summary>
		/// Internal, so only code inside this assembly can create a sink helper. Setting zero
		/// explicitly repeats the default value of an int field.
		/// </summary>
		internal _DSFCSLogSnedEvents_SinkHelper()
		{
			m_dwCookie = 0;
		}
		#endregion
	}

	#region _DSFCSLogSnedEvents_EventProvider
	internal sealed partial class _DSFCSLogSnedEvents_EventProvider : _DSFCSLogSnedEvents_Event, System.IDisposable
	{
		#region internal member variables
		/// <summary>
		/// Set once by the constructor. Init calls FindConnectionPoint on it, so it must be
		/// non-null by the time Init runs.
		/// </summary>
		private UCOMIConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// Init assigns a new, empty list each time it runs, so a second call to Init drops every
		/// helper held in the previous list.
		/// </summary>
		private System.Collections.ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// The constructor leaves this unset. Init assigns it the connection point that the
		/// container returns for the fixed interface ID.
		/// </summary>
		private UCOMIConnectionPoint m_ConnectionPoint;
		#endregion internal member variables

		/// -----------------------------------------------------------------------------
		/// <summary>
		/// Initialize the connection point.
		/// </summary>
		/// -----------------------------------------------------------------------------
		#region Private Methods
		private void Init()
		{
			UCOMIConnectionPoint tmpConnectionPoint;
			// The Guid(byte[]) constructor requires exactly 16 bytes and throws ArgumentException
			// for any other length. It reads the first three fields in little-endian order, so the
			// array is not the textual GUID form written left to right.
			Guid tmpIID = new Guid(new byte[] {
                                                  221,
                                                  247,
                                                  182,
                                                  102,
                                                  162,
                                                  209,
                                                  216,
                                                  76,
                                                  136,
                                                  126,
                                                  203,
                                                  0,
                                                  127,
                                                  56,
                                                  63,
                                                  127});
			// UCOMIConnectionPointContainer declares FindConnectionPoint without PreserveSig. A
			// failing HRESULT, such as one for an interface the object does not support, is
			// therefore raised as a COMException. In that case neither field below is assigned.
			m_ConnectionPointContainer.FindConnectionPoint(ref tmpIID, out tmpConnectionPoint);
			m_ConnectionPoint = tmpConnectionPoint;
			m_aEventSinkHelpers = new System.Collections.ArrayList();
		}
		#endregion
		#region Constructors
		/// <summary>
		/// The cast throws InvalidCastException when the object does not implement
		/// UCOMIConnectionPointContainer. A null argument passes the cast and is stored as null, so
		/// a later Init fails with NullReferenceException.
		/// </summary>
		public _DSFCSLogSnedEvents_EventProvider(object container)
		{
			m_ConnectionPointContainer = (UCOMIConnectionPointContainer)container;
		}
		#endregion

		#region IDispose Method

		/// <summary>
		/// Runs the finalization logic immediately rather than waiting for the garbage collector.
		/// </summary>
		public void Dispose()
		{
			Finalize();
			// Comes after Finalize so the runtime skips this object's finalizer and the cleanup is
			// not repeated. If Finalize throws, this line is never reached and the finalizer stays
			// registered.
			GC.SuppressFinalize(this);
		}
		#endregion
	}
	#endregion



	/// <summary>
	/// Plays the same role as _DSFCSLogSnedEvents_SinkHelper, but for _DSFCSLogDiffEvents. Without
	/// a class interface, COM sees an instance only through that events interface.
	/// </summary>
	[ClassInterfaceAttribute(ClassInterfaceType.None)]
	public sealed class _DSFCSLogDiffEvents_SinkHelper : _DSFCSLogDiffEvents
	{
		#region Public Fields
		/// <summary>
		/// Zero at construction and never changed by this class itself.
		/// </summary>
		public int m_dwCookie;
		#endregion

		#region Constructors
		internal _DSFCSLogDiffEvents_SinkHelper()
		{
			m_dwCookie = 0;
		}
		#endregion
	}

	#region _DSFCSLogDiffEvents_EventProvider
	internal sealed partial class _DSFCSLogDiffEvents_EventProvider : _DSFCSLogDiffEvents_Event, System.IDisposable
	{
		#region internal member variables
		/// <summary>
		/// Same three roles as in the _DSFCSLogSnedEvents provider: the container comes from the
		/// constructor, and the connection point and sink list come from Init.
		/// </summary>
		private UCOMIConnectionPointContainer m_ConnectionPointContainer;
		private System.Collections.ArrayList m_aEventSinkHelpers;
		private UCOMIConnectionPoint m_ConnectionPoint;
		#endregion internal member variables

		/// -----------------------------------------------------------------------------
		/// <summary>
		/// Initialize the connection point.
		/// </summary>
		/// -----------------------------------------------------------------------------
		#region Private Methods
		private void Init()
		{
			UCOMIConnectionPoint tmpConnectionPoint;
			// A different 16-byte interface ID from the other providers. Changing any byte makes
			// FindConnectionPoint look up another interface or fail.
			Guid tmpIID = new Guid(new byte[] {
                                                  152,
                                                  47,
                                                  99,
                                                  36,
                                                  43,
                                                  204,
                                                  124,
                                                  74,
                                                  132,
                                                  116,
                                                  60,
                                                  223,
                                                  101,
                                                  154,
                                                  111,
                                                  16});
			// Throws COMException and leaves both fields untouched if the container has no
			// connection point for this ID.
			m_ConnectionPointContainer.FindConnectionPoint(ref tmpIID, out tmpConnectionPoint);
			m_ConnectionPoint = tmpConnectionPoint;
			m_aEventSinkHelpers = new System.Collections.ArrayList();
		}
		#endregion
		#region Constructors
		public _DSFCSLogDiffEvents_EventProvider(object container)
		{
			// Throws InvalidCastException for an object without the container interface; null is
			// stored as is.
			m_ConnectionPointContainer = (UCOMIConnectionPointContainer)container;
		}
		#endregion

		#region IDispose Method

		/// <summary>
		/// Finalize runs first and SuppressFinalize second, so cleanup happens now and only once.
		/// </summary>
		public void Dispose()
		{
			Finalize();
			GC.SuppressFinalize(this);
		}
		#endregion
	}
	#endregion



	/// <summary>
	/// The sink helper for _DSFCSEnvEvents, with the same construction rules as the other helpers.
	/// </summary>
	[ClassInterfaceAttribute(ClassInterfaceType.None)]
	public sealed class _DSFCSEnvEvents_SinkHelper : _DSFCSEnvEvents
	{
		#region Public Fields
		public int m_dwCookie;
		#endregion

		#region Constructors
		internal _DSFCSEnvEvents_SinkHelper()
		{
			m_dwCookie = 0;
		}
		#endregion
	}

	#region _DSFCSEnvEvents_EventProvider
	internal sealed partial class _DSFCSEnvEvents_EventProvider : _DSFCSEnvEvents_Event, System.IDisposable
	{
		#region internal member variables
		/// <summary>
		/// The container field is filled by the constructor; the other two fields are filled by
		/// Init.
		/// </summary>
		private UCOMIConnectionPointContainer m_ConnectionPointContainer;
		private System.Collections.ArrayList m_aEventSinkHelpers;
		private UCOMIConnectionPoint m_ConnectionPoint;
		#endregion internal member variables

		/// -----------------------------------------------------------------------------
		/// <summary>
		/// Initialize the connection point.
		/// </summary>
		/// -----------------------------------------------------------------------------
		#region Private Methods
		private void Init()
		{
			UCOMIConnectionPoint tmpConnectionPoint;
			// Must stay 16 bytes long, or the Guid constructor throws before any lookup happens.
			Guid tmpIID = new Guid(new byte[] {
                                                  167,
                                                  37,
                                                  210,
                                                  162,
                                                  22,
                                                  206,
                                                  164,
                                                  79,
                                                  176,
                                                  103,
                                                  174,
                                                  85,
                                                  149,
                                                  146,
                                                  182,
                                                  12});
			// A missing connection point surfaces here as a COMException.
			m_ConnectionPointContainer.FindConnectionPoint(ref tmpIID, out tmpConnectionPoint);
			m_ConnectionPoint = tmpConnectionPoint;
			m_aEventSinkHelpers = new System.Collections.ArrayList();
		}
		#endregion
		#region Constructors
		/// <summary>
		/// A wrong object type fails at this cast, while a null value only fails later, inside
		/// Init.
		/// </summary>
		public _DSFCSEnvEvents_EventProvider(object container)
		{
			m_ConnectionPointContainer = (UCOMIConnectionPointContainer)container;
		}
		#endregion

		#region IDispose Method

		/// <summary>
		/// Cleanup runs now, and the finalizer is then suppressed so it does not run a second time.
		/// </summary>
		public void Dispose()
		{
			Finalize();
			GC.SuppressFinalize(this);
		}
		#endregion
	}
	#endregion



	/// <summary>
	/// The sink helper for _DSFCSLogRecvEvents; only this assembly can create one.
	/// </summary>
	[ClassInterfaceAttribute(ClassInterfaceType.None)]
	public sealed class _DSFCSLogRecvEvents_SinkHelper : _DSFCSLogRecvEvents
	{
		#region Public Fields
		public int m_dwCookie;
		#endregion

		#region Constructors
		internal _DSFCSLogRecvEvents_SinkHelper()
		{
			m_dwCookie = 0;
		}
		#endregion
	}

	#region _DSFCSLogRecvEvents_EventProvider
	internal sealed partial class _DSFCSLogRecvEvents_EventProvider : _DSFCSLogRecvEvents_Event, System.IDisposable
	{
		#region internal member variables
		/// <summary>
		/// Follows the same field pattern as the other providers: the container from the
		/// constructor, the connection point and list from Init.
		/// </summary>
		private UCOMIConnectionPointContainer m_ConnectionPointContainer;
		private System.Collections.ArrayList m_aEventSinkHelpers;
		private UCOMIConnectionPoint m_ConnectionPoint;
		#endregion internal member variables

		/// -----------------------------------------------------------------------------
		/// <summary>
		/// Initialize the connection point.
		/// </summary>
		/// -----------------------------------------------------------------------------
		#region Private Methods
		private void Init()
		{
			UCOMIConnectionPoint tmpConnectionPoint;
			// The interface ID for the _DSFCSLogRecvEvents connection point; it must stay exactly
			// 16 bytes.
			Guid tmpIID = new Guid(new byte[] {
                                                  78,
                                                  229,
                                                  177,
                                                  115,
                                                  172,
                                                  230,
                                                  172,
                                                  72,
                                                  150,
                                                  71,
                                                  68,
                                                  12,
                                                  174,
                                                  105,
                                                  52,
                                                  237});
			// Fails with a COMException when the object does not offer this connection point.
			m_ConnectionPointContainer.FindConnectionPoint(ref tmpIID, out tmpConnectionPoint);
			m_ConnectionPoint = tmpConnectionPoint;
			m_aEventSinkHelpers = new System.Collections.ArrayList();
		}
		#endregion
		#region Constructors
		/// <summary>
		/// The cast throws for a non-container object; a null argument is stored as null.
		/// </summary>
		public _DSFCSLogRecvEvents_EventProvider(object container)
		{
			m_ConnectionPointContainer = (UCOMIConnectionPointContainer)container;
		}
		#endregion

		#region IDispose Method

		/// <summary>
		/// Cleanup runs immediately, then the finalizer is suppressed.
		/// </summary>
		public void Dispose()
		{
			Finalize();
			GC.SuppressFinalize(this);
		}
		#endregion
	}
	#endregion



	/// <summary>
	/// The sink helper for _DSFCSSendMailEvents; its public int field starts at zero.
	/// </summary>
	[ClassInterfaceAttribute(ClassInterfaceType.None)]
	public sealed class _DSFCSSendMailEvents_SinkHelper : _DSFCSSendMailEvents
	{
		#region Public Fields
		public int m_dwCookie;
		#endregion

		#region Constructors
		internal _DSFCSSendMailEvents_SinkHelper()
		{
			m_dwCookie = 0;
		}
		#endregion
	}

	#region _DSFCSSendMailEvents_EventProvider
	internal sealed partial class _DSFCSSendMailEvents_EventProvider : _DSFCSSendMailEvents_Event, System.IDisposable
	{
		#region internal member variables
		/// <summary>
		/// The provider's fields are set in two steps: the constructor stores the container, and
		/// Init does the lookup.
		/// </summary>
		private UCOMIConnectionPointContainer m_ConnectionPointContainer;
		private System.Collections.ArrayList m_aEventSinkHelpers;
		private UCOMIConnectionPoint m_ConnectionPoint;
		#endregion internal member variables

		/// -----------------------------------------------------------------------------
		/// <summary>
		/// Initialize the connection point.
		/// </summary>
		/// -----------------------------------------------------------------------------
		#region Private Methods
		private void Init()
		{
			UCOMIConnectionPoint tmpConnectionPoint;
			// The fixed 16-byte ID that selects the _DSFCSSendMailEvents connection point.
			Guid tmpIID = new Guid(new byte[] {
                                                  63,
                                                  210,
                                                  23,
                                                  125,
                                                  133,
                                                  54,
                                                  128,
                                                  73,
                                                  146,
                                                  140,
                                                  50,
                                                  136,
                                                  211,
                                                  172,
                                                  220,
                                                  250});
			// A COMException from this call leaves the connection point field and the list
			// unassigned.
			m_ConnectionPointContainer.FindConnectionPoint(ref tmpIID, out tmpConnectionPoint);
			m_ConnectionPoint = tmpConnectionPoint;
			m_aEventSinkHelpers = new System.Collections.ArrayList();
		}
		#endregion
		#region Constructors
		/// <summary>
		/// Rejects objects without the container interface at the cast.
		/// </summary>
		public _DSFCSSendMailEvents_EventProvider(object container)
		{
			m_ConnectionPointContainer = (UCOMIConnectionPointContainer)container;
		}
		#endregion

		#region IDispose Method

		/// <summary>
		/// Finalize, then SuppressFinalize, so the cleanup is not repeated by the collector.
		/// </summary>
		public void Dispose()
		{
			Finalize();
			GC.SuppressFinalize(this);
		}
		#endregion
	}
	#endregion



	/// <summary>
	/// The sink helper for _DSFCSSendFaxEvents, created only from inside this assembly.
	/// </summary>
	[ClassInterfaceAttribute(ClassInterfaceType.None)]
	public sealed class _DSFCSSendFaxEvents_SinkHelper : _DSFCSSendFaxEvents
	{
		#region Public Fields
		public int m_dwCookie;
		#endregion

		#region Constructors
		internal _DSFCSSendFaxEvents_SinkHelper()
		{
			m_dwCookie = 0;
		}
		#endregion
	}

	#region _DSFCSSendFaxEvents_EventProvider
	internal sealed partial class _DSFCSSendFaxEvents_EventProvider : _DSFCSSendFaxEvents_Event, System.IDisposable
	{
		#region internal member variables
		/// <summary>
		/// The container is stored by the constructor; the connection point and sink list are
		/// assigned by Init.
		/// </summary>
		private UCOMIConnectionPointContainer m_ConnectionPointContainer;
		private System.Collections.ArrayList m_aEventSinkHelpers;
		private UCOMIConnectionPoint m_ConnectionPoint;
		#endregion internal member variables

		/// -----------------------------------------------------------------------------
		/// <summary>
		/// Initialize the connection point.
		/// </summary>
		/// -----------------------------------------------------------------------------
		#region Private Methods
		private void Init()
		{
			UCOMIConnectionPoint tmpConnectionPoint;
			// The 16-byte ID used to look up the _DSFCSSendFaxEvents connection point.
			Guid tmpIID = new Guid(new byte[] {
                                                  155,
                                                  58,
                                                  207,
                                                  175,
                                                  173,
                                                  83,
                                                  211,
                                                  71,
                                                  140,
                                                  49,
                                                  66,
                                                  10,
                                                  95,
                                                  83,
                                                  215,
                                                  173});
			// Throws COMException if the object does not support this interface.
			m_ConnectionPointContainer.FindConnectionPoint(ref tmpIID, out tmpConnectionPoint);
			m_ConnectionPoint = tmpConnectionPoint;
			m_aEventSinkHelpers = new System.Collections.ArrayList();
		}
		#endregion
		#region Constructors
		/// <summary>
		/// The cast fails at once for a wrong object type; a null argument is stored as null.
		/// </summary>
		public _DSFCSSendFaxEvents_EventProvider(object container)
		{
			m_ConnectionPointContainer = (UCOMIConnectionPointContainer)container;
		}
		#endregion

		#region IDispose Method

		/// <summary>
		/// Cleanup now, then the finalizer is suppressed.
		/// </summary>
		public void Dispose()
		{
			Finalize();
			GC.SuppressFinalize(this);
		}
		#endregion
	}
	#endregion



	/// <summary>
	/// The sink helper for _DSFCSLogQueEvents; its int field is public and starts at zero.
	/// </summary>
	[ClassInterfaceAttribute(ClassInterfaceType.None)]
	public sealed class _DSFCSLogQueEvents_SinkHelper : _DSFCSLogQueEvents
	{
		#region Public Fields
		public int m_dwCookie;
		#endregion

		#region Constructors
		internal _DSFCSLogQueEvents_SinkHelper()
		{
			m_dwCookie = 0;
		}
		#endregion
	}

	#region _DSFCSLogQueEvents_EventProvider
	internal sealed partial class _DSFCSLogQueEvents_EventProvider : _DSFCSLogQueEvents_Event, System.IDisposable
	{
		#region internal member variables
		/// <summary>
		/// Same two-step setup as the other providers: the constructor, then Init.
		/// </summary>
		private UCOMIConnectionPointContainer m_ConnectionPointContainer;
		private System.Collections.ArrayList m_aEventSinkHelpers;
		private UCOMIConnectionPoint m_ConnectionPoint;
		#endregion internal member variables

		/// -----------------------------------------------------------------------------
		/// <summary>
		/// Initialize the connection point.
		/// </summary>
		/// -----------------------------------------------------------------------------
		#region Private Methods
		private void Init()
		{
			UCOMIConnectionPoint tmpConnectionPoint;
			// The 16-byte ID used for the _DSFCSLogQueEvents connection point.
			Guid tmpIID = new Guid(new byte[] {
                                                  123,
                                                  163,
                                                  64,
                                                  223,
                                                  184,
                                                  69,
                                                  27,
                                                  79,
                                                  175,
                                                  89,
                                                  58,
                                                  248,
                                                  179,
                                                  139,
                                                  2,
                                                  39});
			// An unsupported interface raises COMException here, before any field is written.
			m_ConnectionPointContainer.FindConnectionPoint(ref tmpIID, out tmpConnectionPoint);
			m_ConnectionPoint = tmpConnectionPoint;
			m_aEventSinkHelpers = new System.Collections.ArrayList();
		}
		#endregion
		#region Constructors
		/// <summary>
		/// Casting throws for an object that is not a connection point container.
		/// </summary>
		public _DSFCSLogQueEvents_EventProvider(object container)
		{
			m_ConnectionPointContainer = (UCOMIConnectionPointContainer)container;
		}
		#endregion

		#region IDispose Method

		/// <summary>
		/// Cleanup now, and the finalizer is suppressed afterwards.
		/// </summary>
		public void Dispose()
		{
			Finalize();
			GC.SuppressFinalize(this);
		}
		#endregion
	}
	#endregion



	/// <summary>
	/// The sink helper for _DSFCSPrtFileEvents, following the same rules as the other helpers.
	/// </summary>
	[ClassInterfaceAttribute(ClassInterfaceType.None)]
	public sealed class _DSFCSPrtFileEvents_SinkHelper : _DSFCSPrtFileEvents
	{
		#region Public Fields
		public int m_dwCookie;
		#endregion

		#region Constructors
		internal _DSFCSPrtFileEvents_SinkHelper()
		{
			m_dwCookie = 0;
		}
		#endregion
	}

	#region _DSFCSPrtFileEvents_EventProvider
	internal sealed partial class _DSFCSPrtFileEvents_EventProvider : _DSFCSPrtFileEvents_Event, System.IDisposable
	{
		#region internal member variables
		/// <summary>
		/// The container is set by the constructor; the other two fields are set by Init.
		/// </summary>
		private UCOMIConnectionPointContainer m_ConnectionPointContainer;
		private System.Collections.ArrayList m_aEventSinkHelpers;
		private UCOMIConnectionPoint m_ConnectionPoint;
		#endregion internal member variables

		/// -----------------------------------------------------------------------------
		/// <summary>
		/// Initialize the connection point.
		/// </summary>
		/// -----------------------------------------------------------------------------
		#region Private Methods
		private void Init()
		{
			UCOMIConnectionPoint tmpConnectionPoint;
			// The 16-byte ID used for the _DSFCSPrtFileEvents connection point.
			Guid tmpIID = new Guid(new byte[] {
                                                  150,
                                                  201,
                                                  94,
                                                  254,
                                                  14,
                                                  181,
                                                  213,
                                                  69,
                                                  131,
                                                  76,
                                                  231,
                                                  60,
                                                  233,
                                                  84,
                                                  242,
                                                  180});
			// Throws COMException when no matching connection point exists.
			m_ConnectionPointContainer.FindConnectionPoint(ref tmpIID, out tmpConnectionPoint);
			m_ConnectionPoint = tmpConnectionPoint;
			m_aEventSinkHelpers = new System.Collections.ArrayList();
		}
		#endregion
		#region Constructors
		/// <summary>
		/// The cast rejects a wrong object type; a null argument only fails later, inside Init.
		/// </summary>
		public _DSFCSPrtFileEvents_EventProvider(object container)
		{
			m_ConnectionPointContainer = (UCOMIConnectionPointContainer)container;
		}
		#endregion

		#region IDispose Method

		/// <summary>
		/// Cleanup runs immediately and is not repeated by the finalizer.
		/// </summary>
		public void Dispose()
		{
			Finalize();
			GC.SuppressFinalize(this);
		}
		#endregion
	}
	#endregion




	/// <summary> 
	///SFCS 환경 
	/// </summary>
	[ComImport]
	[Guid("6952F734-D439-428F-A663-1CB315C2AC86")]
	[ComSourceInterfaces(typeof(_DSFCSEnvEvents))]
	[ClassInterfaceAttribute(ClassInterfaceType.None)]
	[TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
	public class SFCSEnvClass : _DSFCSEnv, SFCSEnv, _DSFCSEnvEvents_Event 
	{
		
		/// <summary>
		/// Because the class is ComImport with a Guid, creating it with new asks COM for the native
		/// object with that class ID. Each member is extern with InternalCall, so the runtime
		/// forwards the call to that object. PreserveSig returns the method's int result as is
		/// instead of turning failure codes into exceptions.
		/// </summary>
		[DispId(1)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int CheckInstall();

		/// <summary>
		/// lMode is passed through unchanged; which values are accepted is decided by the native
		/// object.
		/// </summary>
		[DispId(2)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int CheckSubFolder(int lMode);

		[DispId(3)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int CheckServiceStatus();

		/// <summary>
		/// The BStr ref parameter is marshalled in both directions. On return, pGet holds whatever
		/// string the native method wrote, and the int result comes back separately.
		/// </summary>
		[DispId(4)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetSfcsFolder([MarshalAs(UnmanagedType.BStr)] ref string pGet);

		/// <summary>
		/// Same string-out pattern as GetSfcsFolder.
		/// </summary>
		[DispId(5)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetCtrlFolder([MarshalAs(UnmanagedType.BStr)] ref string pGet);

		[DispId(6)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetDataFolder([MarshalAs(UnmanagedType.BStr)] ref string pGet);

		/// <summary>
		/// Combines the lMode selector used by CheckSubFolder with the string-out pattern of
		/// GetSfcsFolder.
		/// </summary>
		[DispId(7)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetSubFolder(int lMode, [MarshalAs(UnmanagedType.BStr)] ref string pGet);

		/// <summary>
		/// The three BStr inputs travel one way only; just pGet is marshalled back to the caller.
		/// </summary>
		[DispId(8)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetRunInfoString([MarshalAs(UnmanagedType.BStr)] string pSection, [MarshalAs(UnmanagedType.BStr)] string pKey, [MarshalAs(UnmanagedType.BStr)] string pDefault, [MarshalAs(UnmanagedType.BStr)] ref string pGet);

		/// <summary>
		/// There is no ref parameter, so whatever the native method produces for this lookup comes
		/// back only as the int result.
		/// </summary>
		[DispId(9)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetRunInfoInt([MarshalAs(UnmanagedType.BStr)] string pSection, [MarshalAs(UnmanagedType.BStr)] string pKey, int lDefault);

		[DispId(10)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetViewerFolder([MarshalAs(UnmanagedType.BStr)] ref string pGet);

		/// <summary>
		/// -552 is the standard dispatch ID for an ActiveX control's About box. The method returns
		/// void, so there is no result code to check.
		/// </summary>
		[DispId(-552)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern void AboutBox();
	}



	/// <summary> 
	///SFCS로그 ( 환경변경보고 ) 
	/// </summary>
	[ComImport]
	[Guid("4A794F3D-FCC4-42B4-9376-212BBAF9D25F")]
	[ComSourceInterfaces(typeof(_DSFCSLogDiffEvents))]
	[ClassInterfaceAttribute(ClassInterfaceType.None)]
	[TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
	public class SFCSLogDiffClass : _DSFCSLogDiff, SFCSLogDiff, _DSFCSLogDiffEvents_Event 
	{
		
		/// <summary>
		/// Imported the same way as SFCSEnvClass, with its own class ID and _DSFCSLogDiffEvents as
		/// the event source. DispIds are resolved per object, so the same number on another class
		/// names a different method.
		/// </summary>
		[DispId(1)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetRecvAddNoti();

		/// <summary>
		/// sItem is marshalled as a 16-bit short, and the item's text comes back in pGet.
		/// </summary>
		[DispId(2)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetRecvRecItemString(short sItem, [MarshalAs(UnmanagedType.BStr)] ref string pGet);

		/// <summary>
		/// plGet is passed by reference so the native method can write the value into it. The
		/// returned int is separate from that value.
		/// </summary>
		[DispId(3)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetRecvRecItemInt(short sItem, ref int plGet);

		[DispId(4)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetSendAddNoti();

		/// <summary>
		/// The send-side counterpart of GetRecvRecItemString, with the same parameter marshalling.
		/// </summary>
		[DispId(5)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetSendRecItemString(short sItem, [MarshalAs(UnmanagedType.BStr)] ref string pGet);

		/// <summary>
		/// The send-side counterpart of GetRecvRecItemInt.
		/// </summary>
		[DispId(6)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetSendRecItemInt(short sItem, ref int plGet);

		/// <summary>
		/// [In, Out] states explicitly the two-way marshalling that ref already gives. The string
		/// passed in pGetJobID can therefore be replaced by the one the native object writes.
		/// </summary>
		[DispId(7)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetRecvDelNoti([In, Out, MarshalAs(UnmanagedType.BStr)] ref string pGetJobID);

		/// <summary>
		/// Same two-way BSTR marshalling as GetRecvDelNoti.
		/// </summary>
		[DispId(8)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetSendDelNoti([In, Out, MarshalAs(UnmanagedType.BStr)] ref string pGetJobID);

		/// <summary>
		/// The About-box entry at the standard dispatch ID -552, as on the other imported classes.
		/// </summary>
		[DispId(-552)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern void AboutBox();
	}



	/// <summary> 
	///SFCS 로그 ( 송신용 & 수신용 ) 
	/// </summary>
	[ComImport]
	[ComSourceInterfaces(typeof(_DSFCSLogQueEvents))]
	[ClassInterfaceAttribute(ClassInterfaceType.None)]
	[Guid("6D47A8A9-A14A-4EF7-9D51-5D5F53DAFD56")]
	[TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
	public class SFCSLogQueClass : _DSFCSLogQue, SFCSLogQue, _DSFCSLogQueEvents_Event 
	{
		
		/// <summary>
		/// sDlg is sent as a 16-bit short, and the int result is returned unchanged because of
		/// PreserveSig.
		/// </summary>
		[DispId(1)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int Load(short sDlg);

		/// <summary>
		/// Returns void, so the caller gets no result code back from this call.
		/// </summary>
		[DispId(2)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern void Release();

		[DispId(3)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int Reload(short sDlg);

		/// <summary>
		/// The count comes back as the plain int result, with no ref parameter involved.
		/// </summary>
		[DispId(4)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetRecCount();

		/// <summary>
		/// lRec and sItem together select the value written to pGet. Any range check on them is
		/// left to the native object.
		/// </summary>
		[DispId(5)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetRecItemString(int lRec, short sItem, [MarshalAs(UnmanagedType.BStr)] ref string pGet);

		/// <summary>
		/// Same record and item selection as GetRecItemString, but the value is written into plGet.
		/// </summary>
		[DispId(6)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetRecItemInt(int lRec, short sItem, ref int plGet);

		/// <summary>
		/// No parameters and no return value; the call only acts on the native object.
		/// </summary>
		[DispId(7)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern void ResetDelInfo();

		/// <summary>
		/// pJobID is marshalled as a BSTR in one direction only.
		/// </summary>
		[DispId(8)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int AddDelInfo([MarshalAs(UnmanagedType.BStr)] string pJobID);

		[DispId(9)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int MakeDelMission();

		/// <summary>
		/// The status value is written into plGetStatus, separately from the int result.
		/// </summary>
		[DispId(10)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern int GetRecComStatus(int lRec, ref int plGetStatus);

		/// <summary>
		/// About-box method at dispatch ID -552; it returns nothing.
		/// </summary>
		[DispId(-552)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern void AboutBox();

	}



}
