// Stand-in for the ZlibTool ActiveX control: the real control is a Windows COM control and can't
// be had here. It implements what the interop library calls on the control, _DZlibTool and the
// connection point through which the event provider advises its sinks, and does the real work with
// System.IO.Compression (deflate), block by block, calling Progress on every advised sink.
using System;
using System.Collections.Generic;
using System.IO;
using System.IO.Compression;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

namespace ZLIBTOOLLib
{
	public class ZlibToolStandIn : _DZlibTool, IConnectionPointContainer, IConnectionPoint
	{
		const int BlockSize = 4096;
		const int CONNECT_E_NOCONNECTION = unchecked((int)0x80040200);

		readonly string inputFile, outputFile;
		readonly Dictionary<int, _DZlibToolEvents> sinks = new Dictionary<int, _DZlibToolEvents>();
		int lastCookie;
		bool aborted;

		public ZlibToolStandIn(string inputFile, string outputFile)
		{
			this.inputFile = inputFile;
			this.outputFile = outputFile;
		}

		/// <summary>Returns 0 when done, 1 when aborted and -1 when it failed.</summary>
		public short Compress()
		{
			return Run(CompressionMode.Compress);
		}

		public short Decompress()
		{
			return Run(CompressionMode.Decompress);
		}

		/// <summary>Stops the running job after its current block.</summary>
		public void Abort()
		{
			aborted = true;
		}

		public void AboutBox()
		{
			Console.WriteLine("ZlibTool stand-in: deflate by System.IO.Compression in place of the ActiveX control");
		}

		short Run(CompressionMode mode)
		{
			aborted = false;
			try
			{
				using (FileStream input = File.OpenRead(inputFile))
				using (FileStream output = File.Create(outputFile))
				using (Stream reader = mode == CompressionMode.Decompress ? new DeflateStream(input, mode) : (Stream)input)
				using (Stream writer = mode == CompressionMode.Compress ? new DeflateStream(output, mode) : (Stream)output)
				{
					byte[] block = new byte[BlockSize];
					int read;
					while ((read = reader.Read(block, 0, block.Length)) > 0)
					{
						writer.Write(block, 0, read);
						short percent = (short)(input.Position * 100 / input.Length);
						foreach (_DZlibToolEvents sink in new List<_DZlibToolEvents>(sinks.Values))
							sink.Progress(percent);
						if (aborted)
							return 1;
					}
				}
				return 0;
			}
			catch (Exception)
			{
				return -1;
			}
		}

		public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
		{
			if (riid != typeof(_DZlibToolEvents).GUID)
				throw new COMException("The control has no such connection point.", CONNECT_E_NOCONNECTION);
			ppCP = this;
		}

		public void Advise(object pUnkSink, out int pdwCookie)
		{
			pdwCookie = ++lastCookie;
			sinks.Add(pdwCookie, (_DZlibToolEvents)pUnkSink);
		}

		public void Unadvise(int dwCookie)
		{
			if (!sinks.Remove(dwCookie))
				throw new COMException("No sink is advised with that cookie.", CONNECT_E_NOCONNECTION);
		}

		public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum)
		{
			throw new NotImplementedException();
		}

		public void GetConnectionInterface(out Guid pIID)
		{
			throw new NotImplementedException();
		}

		public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC)
		{
			throw new NotImplementedException();
		}

		public void EnumConnections(out IEnumConnections ppEnum)
		{
			throw new NotImplementedException();
		}
	}
}
