/*
 * Defines the dispatch interface through which the control's four methods are called, with
 * late-bound IDispatch calls routed by their DispId numbers.
 */
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;


namespace ZLIBTOOLLib
{
	/// <summary>
	/// The runtime uses this GUID when it asks the COM object for this interface, so it must match
	/// the type library's dispinterface.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImportAttribute()]
	[global::System.Runtime.InteropServices.GuidAttribute("E88121A1-9FA9-11CF-9D9F-00AA003A3AA3")]
	[global::System.Runtime.InteropServices.TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
	[global::System.Runtime.InteropServices.InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
	public interface _DZlibTool
	{
		/// <summary>
		/// Dispatch ids 5, 6, 7 and -552 must stay equal to those in ZlibToolClass, since calls are
		/// made by id, not by name. For an IDispatch interface the method order here has no effect.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(5)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		[global::System.Runtime.InteropServices.PreserveSigAttribute()]
		short Compress();
		
		[global::System.Runtime.InteropServices.DispIdAttribute(6)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		[global::System.Runtime.InteropServices.PreserveSigAttribute()]
		short Decompress();
		
		/// <summary>
		/// Abort returns nothing, so no status comes back to show whether a running operation
		/// stopped.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(7)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		[global::System.Runtime.InteropServices.PreserveSigAttribute()]
		void Abort();
		
		[global::System.Runtime.InteropServices.DispIdAttribute(-552)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		[global::System.Runtime.InteropServices.PreserveSigAttribute()]
		void AboutBox();
	}
}
