/*
 * Declares the outgoing event interface that the control calls to report progress. The sink helper
 * implements it, and the event provider finds the connection point by this interface's GUID.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace ZLIBTOOLLib
{
	[global::System.Runtime.InteropServices.ComImportAttribute()]
	[global::System.Runtime.InteropServices.GuidAttribute("E88121A2-9FA9-11CF-9D9F-00AA003A3AA3")]
	[global::System.Runtime.InteropServices.InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
	public interface _DZlibToolEvents
	{
		/// <summary>
		/// Dispatch id 1 is how the control finds Progress on a sink.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		[global::System.Runtime.InteropServices.PreserveSigAttribute()]
		void Progress(short percent_complete);
	}
}
