/*
 * Declares the managed face of a COM control whose compress, decompress, abort and about-box
 * calls, and its Progress event, are all carried out by the COM object through the runtime, not by
 * any C# body. Each extern member's DispId matches the one on _DZlibTool, so a call through the
 * class or through the interface reaches the same dispatch member.
 */
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;


namespace ZLIBTOOLLib
{
	/// <summary>
	/// ComImport plus the GUID let new ZlibToolClass() create the COM class with that identifier.
	/// ComSourceInterfaces names _DZlibToolEvents as its outgoing event interface, written in the
	/// double-null-ended list form that attribute takes.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImportAttribute()]
	[global::System.Runtime.InteropServices.GuidAttribute("E88121A3-9FA9-11CF-9D9F-00AA003A3AA3")]
	[global::System.Runtime.InteropServices.TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
	[global::System.Runtime.InteropServices.ClassInterfaceAttribute(ClassInterfaceType.None)]
	[global::System.Runtime.InteropServices.ComSourceInterfacesAttribute("ZLIBTOOLLib._DZlibToolEvents\0\0")]
	public class ZlibToolClass : _DZlibTool, ZlibTool, ZLIBTOOLLib._DZlibToolEvents_Event
	{
		/// <summary>
		/// InternalCall with MethodCodeType.Runtime means the runtime supplies the body.
		/// PreserveSig returns the short exactly as the control gives it, so callers must read it
		/// themselves.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(5)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		[global::System.Runtime.InteropServices.PreserveSigAttribute()]
		public virtual extern short Compress();
		
		[global::System.Runtime.InteropServices.DispIdAttribute(6)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		[global::System.Runtime.InteropServices.PreserveSigAttribute()]
		public virtual extern short Decompress();
		
		[global::System.Runtime.InteropServices.DispIdAttribute(7)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		[global::System.Runtime.InteropServices.PreserveSigAttribute()]
		public virtual extern void Abort();
		
		/// <summary>
		/// -552 is the standard dispatch id for showing a control's about box.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(-552)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		[global::System.Runtime.InteropServices.PreserveSigAttribute()]
		public virtual extern void AboutBox();

		/// <summary>
		/// The control's Progress event, joined by the runtime through _DZlibToolEvents_Event.
		/// </summary>
		[method: global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern event _DZlibToolEvents_ProgressEventHandler Progress;
	 }

}
