using System;
using System.Runtime.InteropServices;
using ZLIBTOOLLib;

// Compresses or decompresses a file through the ZlibTool interop library, with the stand-in in
// place of the control, printing the control's Progress events.
static class Program
{
	static int Main(string[] args)
	{
		if (args.Length != 3 || (args[0] != "compress" && args[0] != "decompress"))
		{
			Console.Error.WriteLine("usage: ZlibToolExample compress|decompress IN OUT");
			return 2;
		}
		_DZlibTool control = new ZlibToolStandIn(args[1], args[2]);

		// The COM runtime's part: the provider that _DZlibToolEvents_Event names, over the control.
		ComEventInterfaceAttribute events = (ComEventInterfaceAttribute)Attribute.GetCustomAttribute(typeof(_DZlibToolEvents_Event), typeof(ComEventInterfaceAttribute));
		_DZlibToolEvents_Event provider = (_DZlibToolEvents_Event)Activator.CreateInstance(events.EventProvider, control);
		provider.Progress += percent => Console.WriteLine("progress: " + percent + "%");

		short result = args[0] == "compress" ? control.Compress() : control.Decompress();
		Console.WriteLine("result: " + result);
		((IDisposable)provider).Dispose();
		return result == 0 ? 0 : 1;
	}
}
