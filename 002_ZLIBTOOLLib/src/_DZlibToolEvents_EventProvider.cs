/*
 * Turns the control's COM connection-point events into a .NET Progress event. Each added handler
 * gets its own sink helper advised on the connection point, and that helper is kept in a list with
 * its cookie for later removal. The connection point is found on the first add and released when
 * the last sink goes, and both accessors lock on the provider.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using System.Threading;

namespace ZLIBTOOLLib
{
	internal sealed partial class _DZlibToolEvents_EventProvider : ZLIBTOOLLib._DZlibToolEvents_Event, IDisposable
	{
		private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer
				m_ConnectionPointContainer;

		private System.Collections.ArrayList m_aEventSinkHelpers;

		private System.Runtime.InteropServices.ComTypes.IConnectionPoint
				m_ConnectionPoint;


		private void Init()
		{
			Guid eventsGuid = typeof(_DZlibToolEvents).GUID;

			m_ConnectionPointContainer.FindConnectionPoint(ref eventsGuid, out m_ConnectionPoint);

			m_aEventSinkHelpers = new System.Collections.ArrayList();
		}

		public event _DZlibToolEvents_ProgressEventHandler Progress
		{
			add
			{
				System.Threading.Monitor.Enter(this);
				try
				{
					if (m_ConnectionPoint == null)
						Init();

					_DZlibToolEvents_SinkHelper eventSink = new _DZlibToolEvents_SinkHelper();
					// Advise writes the cookie straight into the sink's field, and Unadvise later
					// needs that exact value.
					m_ConnectionPoint.Advise(eventSink, out eventSink.m_dwCookie);
					eventSink.m_ProgressDelegate =
						value;
					m_aEventSinkHelpers.Add(eventSink);
				}
				finally
				{
					System.Threading.Monitor.Exit(this);
				}
			}
			remove
			{
				System.Threading.Monitor.Enter(this);
				try
				{
					if (m_aEventSinkHelpers != null)
					{
						int count = m_aEventSinkHelpers.Count;
						for (int i = 0; i < count; i++)
						{
							_DZlibToolEvents_SinkHelper eventSink =
								(_DZlibToolEvents_SinkHelper) m_aEventSinkHelpers[i];

							// Only the first sink whose delegate equals the handler is removed, so
							// a handler added twice needs two removals.
							if ((eventSink.m_ProgressDelegate != null) &&
								eventSink.m_ProgressDelegate.Equals(
								value))
							{
								m_aEventSinkHelpers.RemoveAt(i);
								m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
								// count holds the size before removal, so 1 means the list is now
								// empty. Resetting both fields makes the next add run Init again.
								if (count == 1)
								{
									// We cannot have a connection point without event handlers
									Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
								}
								break;
							}
						}
					}
				}
				finally
				{
					System.Threading.Monitor.Exit(this);
				}
			}
		}

		public _DZlibToolEvents_EventProvider(object dispatcher)
		{
			m_ConnectionPointContainer =
				(System.Runtime.InteropServices.ComTypes.IConnectionPointContainer) dispatcher;
		}

		public void Dispose()
		{
			Finalize();
			System.GC.SuppressFinalize(this);
		}
	}
}
