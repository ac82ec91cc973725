/*
 * Delegate type for Progress handlers, called with the percent value the control reports.
 */
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace ZLIBTOOLLib
{
	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void _DZlibToolEvents_ProgressEventHandler(short percent_complete);
}
