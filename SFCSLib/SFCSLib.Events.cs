using System.Runtime.InteropServices;
namespace SFCSLib
{
	// The coclass interfaces, the event dispinterfaces and their _Event interfaces that the
	// *Class types and the sink helpers and event providers implement. Nothing in the project
	// raises or handles an event, so the event interfaces declare no members.
	[ComImport, Guid("B53308B5-639F-4983-8B18-00D3115C5F1D"), CoClass(typeof(SFCSEnvClass))]
	public interface SFCSEnv : _DSFCSEnv, _DSFCSEnvEvents_Event { }
	[ComImport, Guid("A2D225A7-CE16-4FA4-B067-AE559592B60C"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	public interface _DSFCSEnvEvents { }
	[ComVisible(false), ComEventInterface(typeof(_DSFCSEnvEvents), typeof(_DSFCSEnvEvents_EventProvider))]
	public interface _DSFCSEnvEvents_Event { }
	internal sealed partial class _DSFCSEnvEvents_EventProvider
	{
		// Dispose calls this: every tracked sink helper is unadvised from the connection point.
		private void Finalize()
		{
			if (m_ConnectionPoint == null) return;
			foreach (_DSFCSEnvEvents_SinkHelper sink in m_aEventSinkHelpers) m_ConnectionPoint.Unadvise(sink.m_dwCookie);
			m_ConnectionPoint = null;
		}
	}

	[ComImport, Guid("EAB19EB2-D5F3-4FA8-A166-C1BD8E0BF705"), CoClass(typeof(SFCSLogDiffClass))]
	public interface SFCSLogDiff : _DSFCSLogDiff, _DSFCSLogDiffEvents_Event { }
	[ComImport, Guid("24632F98-CC2B-4A7C-8474-3CDF659A6F10"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	public interface _DSFCSLogDiffEvents { }
	[ComVisible(false), ComEventInterface(typeof(_DSFCSLogDiffEvents), typeof(_DSFCSLogDiffEvents_EventProvider))]
	public interface _DSFCSLogDiffEvents_Event { }
	internal sealed partial class _DSFCSLogDiffEvents_EventProvider
	{
		// Dispose calls this: every tracked sink helper is unadvised from the connection point.
		private void Finalize()
		{
			if (m_ConnectionPoint == null) return;
			foreach (_DSFCSLogDiffEvents_SinkHelper sink in m_aEventSinkHelpers) m_ConnectionPoint.Unadvise(sink.m_dwCookie);
			m_ConnectionPoint = null;
		}
	}

	[ComImport, Guid("06158AA7-4ACD-4B7B-AC50-2BBC2968A5E4"), CoClass(typeof(SFCSLogQueClass))]
	public interface SFCSLogQue : _DSFCSLogQue, _DSFCSLogQueEvents_Event { }
	[ComImport, Guid("DF40A37B-45B8-4F1B-AF59-3AF8B38B0227"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	public interface _DSFCSLogQueEvents { }
	[ComVisible(false), ComEventInterface(typeof(_DSFCSLogQueEvents), typeof(_DSFCSLogQueEvents_EventProvider))]
	public interface _DSFCSLogQueEvents_Event { }
	internal sealed partial class _DSFCSLogQueEvents_EventProvider
	{
		// Dispose calls this: every tracked sink helper is unadvised from the connection point.
		private void Finalize()
		{
			if (m_ConnectionPoint == null) return;
			foreach (_DSFCSLogQueEvents_SinkHelper sink in m_aEventSinkHelpers) m_ConnectionPoint.Unadvise(sink.m_dwCookie);
			m_ConnectionPoint = null;
		}
	}

	[ComImport, Guid("59E3A4A5-0915-42A7-9110-33CEC34ABE06"), CoClass(typeof(SFCSLogRecvClass))]
	public interface SFCSLogRecv : _DSFCSLogRecv, _DSFCSLogRecvEvents_Event { }
	[ComImport, Guid("73B1E54E-E6AC-48AC-9647-440CAE6934ED"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	public interface _DSFCSLogRecvEvents { }
	[ComVisible(false), ComEventInterface(typeof(_DSFCSLogRecvEvents), typeof(_DSFCSLogRecvEvents_EventProvider))]
	public interface _DSFCSLogRecvEvents_Event { }
	internal sealed partial class _DSFCSLogRecvEvents_EventProvider
	{
		// Dispose calls this: every tracked sink helper is unadvised from the connection point.
		private void Finalize()
		{
			if (m_ConnectionPoint == null) return;
			foreach (_DSFCSLogRecvEvents_SinkHelper sink in m_aEventSinkHelpers) m_ConnectionPoint.Unadvise(sink.m_dwCookie);
			m_ConnectionPoint = null;
		}
	}

	[ComImport, Guid("0912EA94-EADD-4314-9915-C23ADDC24EAE"), CoClass(typeof(SFCSLogSnedClass))]
	public interface SFCSLogSned : _DSFCSLogSned, _DSFCSLogSnedEvents_Event { }
	[ComImport, Guid("66B6F7DD-D1A2-4CD8-887E-CB007F383F7F"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	public interface _DSFCSLogSnedEvents { }
	[ComVisible(false), ComEventInterface(typeof(_DSFCSLogSnedEvents), typeof(_DSFCSLogSnedEvents_EventProvider))]
	public interface _DSFCSLogSnedEvents_Event { }
	internal sealed partial class _DSFCSLogSnedEvents_EventProvider
	{
		// Dispose calls this: every tracked sink helper is unadvised from the connection point.
		private void Finalize()
		{
			if (m_ConnectionPoint == null) return;
			foreach (_DSFCSLogSnedEvents_SinkHelper sink in m_aEventSinkHelpers) m_ConnectionPoint.Unadvise(sink.m_dwCookie);
			m_ConnectionPoint = null;
		}
	}

	[ComImport, Guid("722A433F-4DF8-4AF1-928D-FF54DE010F5F"), CoClass(typeof(SFCSPrtFileClass))]
	public interface SFCSPrtFile : _DSFCSPrtFile, _DSFCSPrtFileEvents_Event { }
	[ComImport, Guid("FE5EC996-B50E-45D5-834C-E73CE954F2B4"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	public interface _DSFCSPrtFileEvents { }
	[ComVisible(false), ComEventInterface(typeof(_DSFCSPrtFileEvents), typeof(_DSFCSPrtFileEvents_EventProvider))]
	public interface _DSFCSPrtFileEvents_Event { }
	internal sealed partial class _DSFCSPrtFileEvents_EventProvider
	{
		// Dispose calls this: every tracked sink helper is unadvised from the connection point.
		private void Finalize()
		{
			if (m_ConnectionPoint == null) return;
			foreach (_DSFCSPrtFileEvents_SinkHelper sink in m_aEventSinkHelpers) m_ConnectionPoint.Unadvise(sink.m_dwCookie);
			m_ConnectionPoint = null;
		}
	}

	[ComImport, Guid("9801C84B-3996-48BD-8B35-ADA426060816"), CoClass(typeof(SFCSSendFaxClass))]
	public interface SFCSSendFax : _DSFCSSendFax, _DSFCSSendFaxEvents_Event { }
	[ComImport, Guid("AFCF3A9B-53AD-47D3-8C31-420A5F53D7AD"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	public interface _DSFCSSendFaxEvents { }
	[ComVisible(false), ComEventInterface(typeof(_DSFCSSendFaxEvents), typeof(_DSFCSSendFaxEvents_EventProvider))]
	public interface _DSFCSSendFaxEvents_Event { }
	internal sealed partial class _DSFCSSendFaxEvents_EventProvider
	{
		// Dispose calls this: every tracked sink helper is unadvised from the connection point.
		private void Finalize()
		{
			if (m_ConnectionPoint == null) return;
			foreach (_DSFCSSendFaxEvents_SinkHelper sink in m_aEventSinkHelpers) m_ConnectionPoint.Unadvise(sink.m_dwCookie);
			m_ConnectionPoint = null;
		}
	}

	[ComImport, Guid("74EEFEC5-A6F5-4E12-8927-3B19947EFC50"), CoClass(typeof(SFCSSendMailClass))]
	public interface SFCSSendMail : _DSFCSSendMail, _DSFCSSendMailEvents_Event { }
	[ComImport, Guid("7D17D23F-3685-4980-928C-3288D3ACDCFA"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	public interface _DSFCSSendMailEvents { }
	[ComVisible(false), ComEventInterface(typeof(_DSFCSSendMailEvents), typeof(_DSFCSSendMailEvents_EventProvider))]
	public interface _DSFCSSendMailEvents_Event { }
	internal sealed partial class _DSFCSSendMailEvents_EventProvider
	{
		// Dispose calls this: every tracked sink helper is unadvised from the connection point.
		private void Finalize()
		{
			if (m_ConnectionPoint == null) return;
			foreach (_DSFCSSendMailEvents_SinkHelper sink in m_aEventSinkHelpers) m_ConnectionPoint.Unadvise(sink.m_dwCookie);
			m_ConnectionPoint = null;
		}
	}
}
