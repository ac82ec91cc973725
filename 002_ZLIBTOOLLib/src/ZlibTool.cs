using System.Runtime.InteropServices;

namespace ZLIBTOOLLib
{
	/// <summary>
	/// The control's coclass interface: callers create the control through it, and CoClass names
	/// ZlibToolClass as the class that runs behind it. It shares _DZlibTool's IID.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImportAttribute()]
	[global::System.Runtime.InteropServices.GuidAttribute("E88121A1-9FA9-11CF-9D9F-00AA003A3AA3")]
	[global::System.Runtime.InteropServices.CoClassAttribute(typeof(ZlibToolClass))]
	public interface ZlibTool : _DZlibTool, _DZlibToolEvents_Event
	{
	}
}
