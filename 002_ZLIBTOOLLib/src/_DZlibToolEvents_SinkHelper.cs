/*
 * Receives the control's Progress calls for one .NET handler and forwards them to it.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace ZLIBTOOLLib
{
	[global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	public sealed class _DZlibToolEvents_SinkHelper : _DZlibToolEvents
	{
		public _DZlibToolEvents_ProgressEventHandler m_ProgressDelegate;
		
		/// <summary>
		/// Cookie from Advise, handed back to Unadvise on removal; it is 0 until the sink is
		/// advised.
		/// </summary>
		public int m_dwCookie;

		public void Progress(short percent_complete)
		{
			// With no delegate set, the call is ignored.
			if (m_ProgressDelegate != null)
			{
				m_ProgressDelegate(percent_complete);
				return;
			}
		}
		
		internal _DZlibToolEvents_SinkHelper()
		{
			m_dwCookie = 0;
			m_ProgressDelegate = null;
		}
	} 
}
