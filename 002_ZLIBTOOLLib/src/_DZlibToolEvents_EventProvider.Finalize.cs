using System;
using System.Runtime.InteropServices;

namespace ZLIBTOOLLib
{
	internal sealed partial class _DZlibToolEvents_EventProvider
	{
		// Dispose calls this by name; it is a plain method, not the class's destructor.
#pragma warning disable 0465
		/// <summary>
		/// Unadvises every sink still connected and releases the connection point. Like a
		/// finalizer, it lets no exception out.
		/// </summary>
		public void Finalize()
#pragma warning restore 0465
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint != null)
				{
					foreach (_DZlibToolEvents_SinkHelper eventSink in m_aEventSinkHelpers)
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
					Marshal.ReleaseComObject(m_ConnectionPoint);
				}
			}
			catch (Exception)
			{
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
	}
}
