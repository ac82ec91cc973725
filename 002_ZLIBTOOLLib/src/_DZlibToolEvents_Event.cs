using System.Runtime.InteropServices;

namespace ZLIBTOOLLib
{
	/// <summary>
	/// The control's events as .NET events. ComEventInterface names _DZlibToolEvents as the source
	/// interface and the provider that the runtime creates over the control to connect to it.
	/// </summary>
	[global::System.Runtime.InteropServices.ComEventInterfaceAttribute(typeof(_DZlibToolEvents), typeof(_DZlibToolEvents_EventProvider))]
	[global::System.Runtime.InteropServices.TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
	[global::System.Runtime.InteropServices.ComVisible(false)]
	public interface _DZlibToolEvents_Event
	{
		event _DZlibToolEvents_ProgressEventHandler Progress;
	}
}
