using System;
using System.Collections.Generic;
using System.IO;
using System.Runtime.InteropServices;
using Xunit;
using ZLIBTOOLLib;

/// <summary>
/// The control's Progress events through the provider that _DZlibToolEvents_Event names, created
/// over the control as the COM runtime does, with the stand-in as the control.
/// </summary>
public class EventProviderTests : IDisposable
{
	readonly string input = Path.GetTempFileName();
	readonly string output = Path.GetTempFileName();
	readonly _DZlibTool control;
	readonly _DZlibToolEvents_Event provider;
	readonly List<short> first = new List<short>();
	readonly List<short> second = new List<short>();

	public EventProviderTests()
	{
		// With BlockSize 4096 this size takes five reads, so each Compress raises exactly five
		// Progress events.
		File.WriteAllBytes(input, new byte[20000]);
		control = new ZlibToolStandIn(input, output);
		ComEventInterfaceAttribute events = (ComEventInterfaceAttribute)Attribute.GetCustomAttribute(typeof(_DZlibToolEvents_Event), typeof(ComEventInterfaceAttribute));
		provider = (_DZlibToolEvents_Event)Activator.CreateInstance(events.EventProvider, control);
	}

	public void Dispose()
	{
		File.Delete(input);
		File.Delete(output);
	}

	void First(short percent) { first.Add(percent); }
	void Second(short percent) { second.Add(percent); }

	[Fact]
	public void AHandlerReceivesTheProgressOfACompression()
	{
		provider.Progress += First;

		Assert.Equal(0, control.Compress());

		// Integer division of input.Position*100 by 20000: 4096 gives 409600/20000 = 20, then 40,
		// 61, 81, and 20000 gives 100.
		Assert.Equal(new short[] { 20, 40, 61, 81, 100 }, first);
	}

	[Fact]
	public void RemovingOneOfTwoHandlersLeavesTheOtherConnected()
	{
		provider.Progress += First;
		provider.Progress += Second;
		control.Compress();
		Assert.Equal(5, first.Count);
		Assert.Equal(5, second.Count);

		provider.Progress -= First;
		control.Compress();

		Assert.Equal(5, first.Count);
		Assert.Equal(10, second.Count);
	}

	[Fact]
	public void RemovingAHandlerNeverAddedChangesNothing()
	{
		provider.Progress += First;

		provider.Progress -= Second;
		control.Compress();

		Assert.Equal(5, first.Count);
	}

	[Fact]
	public void DisposeDisconnectsEverySink()
	{
		provider.Progress += First;
		provider.Progress += Second;

		((IDisposable)provider).Dispose();
		control.Compress();

		Assert.Empty(first);
		Assert.Empty(second);
	}
}
