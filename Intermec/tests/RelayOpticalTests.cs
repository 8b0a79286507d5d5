using System;
using System.IO;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Threading;
using System.Windows.Forms;
using Intermec.Device.IO;
using Xunit;

// The board stand-in keeps one relay mask and one sensor state for the process.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace Intermec.Device.IO.Tests
{
	/// <summary>
	/// RelayOptical against the ITCRelayOptical stand-in (libITCRelayOptical.so). Under Mono on
	/// Linux the paths "\windows\..." that the constructor checks are file names in the working
	/// folder, so each test lays them there. Needs an X display (xvfb-run) for the Control.
	/// </summary>
	public class RelayOpticalTests : IDisposable
	{
		const string Driver = "\\windows\\ITCRelayOptical.dll";
		const string UsbDriver = "\\windows\\windrvr6.dll";
		readonly string input = Path.GetTempFileName();

		// Reads back the mask the board last received.
		[DllImport("ITCRelayOptical.dll")]
		static extern uint ITCGetRelays(ref ushort iBitMask);

		public RelayOpticalTests()
		{
			File.WriteAllText(Driver, "stand-in for the board driver");
			File.WriteAllText(UsbDriver, "stand-in for the USB driver");
			SetSensors("0");
			Environment.SetEnvironmentVariable("ITC_OPTO_INPUT", input);
		}

		public void Dispose()
		{
			File.Delete(input);
			File.Delete(Driver);
			File.Delete(UsbDriver);
		}

		void SetSensors(string mask)
		{
			File.WriteAllText(input, mask);
		}

		static ushort BoardRelays()
		{
			ushort mask = 0;
			ITCGetRelays(ref mask);
			return mask;
		}

		static ushort Mask(params bool[] bits)
		{
			int mask = 0;
			for (int i = 0; i < bits.Length; i++)
			{
				if (bits[i]) { mask |= 1 << i; }
			}
			return (ushort)mask;
		}

		static ushort Relays(RelayOptical b)
		{
			return Mask(b.Relay0, b.Relay1, b.Relay2, b.Relay3, b.Relay4, b.Relay5, b.Relay6, b.Relay7,
				b.Relay8, b.Relay9, b.Relay10, b.Relay11, b.Relay12, b.Relay13, b.Relay14, b.Relay15);
		}

		static ushort Sensors(RelayOptical b)
		{
			return Mask(b.Opto0, b.Opto1, b.Opto2, b.Opto3, b.Opto4, b.Opto5, b.Opto6, b.Opto7,
				b.Opto8, b.Opto9, b.Opto10, b.Opto11, b.Opto12, b.Opto13, b.Opto14, b.Opto15);
		}

		[Fact]
		public void Relay9IsBit9Alone()
		{
			using (RelayOptical board = new RelayOptical())
			{
				board.Relay9 = true;
				Assert.Equal(0x0200, BoardRelays());
				Assert.Equal(0x0200, Relays(board));
				board.SetAllRelays(0x000B);
				board.Relay9 = false;
				Assert.Equal(0x000B, BoardRelays());
				Assert.Equal(0x000B, Relays(board));
			}
		}

		[Fact]
		public void SensorsReadTheirOwnBit()
		{
			using (RelayOptical board = new RelayOptical())
			{
				SetSensors("0x000B");
				Assert.Equal(0x000B, Sensors(board));
				SetSensors("0x0200");
				Assert.Equal(0x0200, Sensors(board));
			}
		}

		[Fact]
		public void SensorChangeRaisesOptoChange()
		{
			using (RelayOptical board = new RelayOptical(10))
			{
				object sender = null;
				OptoChangeEventArgs seen = null;
				OptoChangeEventHandler handler = delegate(object s, OptoChangeEventArgs e) { sender = s; seen = e; };
				board.OptoChange += handler;
				SetSensors("0x0201");
				// The event comes through the component's control, on this thread's messages.
				DateTime end = DateTime.Now.AddSeconds(10);
				while (seen == null && DateTime.Now < end)
				{
					Application.DoEvents();
					Thread.Sleep(10);
				}
				Assert.NotNull(seen);
				Assert.Same(board, sender);
				Assert.Equal(0x0201, Mask(seen.State));
				Assert.Equal(0x0201, Mask(seen.Changed));

				// The last subscriber leaves after the poll thread has seen it, before the change
				// reaches this thread: the change is dropped, and the pending arguments cleared.
				FieldInfo pending = typeof(RelayOptical).GetField("OptoChangeEventArguments", BindingFlags.NonPublic | BindingFlags.Instance);
				SetSensors("0x0001");
				end = DateTime.Now.AddSeconds(10);
				while (pending.GetValue(board) == null && DateTime.Now < end) { Thread.Sleep(10); }
				Assert.NotNull(pending.GetValue(board));
				board.OptoChange -= handler;
				end = DateTime.Now.AddSeconds(10);
				while (pending.GetValue(board) != null && DateTime.Now < end)
				{
					Application.DoEvents();
					Thread.Sleep(10);
				}
				Assert.Null(pending.GetValue(board));
			}
		}

		[Fact]
		public void MissingDriverThrowsInstallMessage()
		{
			File.Delete(Driver);
			RelayOptoException ex = Assert.Throws<RelayOptoException>(() => new RelayOptical(0));
			Assert.Equal(-1047461840, ex.hResult);
			Assert.Equal("Missing files, install OptoRelay.CAB ", ex.Message);
		}

		[Fact]
		public void MissingUsbDriverThrowsDriverMessage()
		{
			File.Delete(UsbDriver);
			RelayOptoException ex = Assert.Throws<RelayOptoException>(() => new RelayOptical(0));
			Assert.Equal(-104, ex.hResult);
			Assert.Equal("Missing files, Driver not loaded, This is not a supported device, or install needed. ", ex.Message);
		}
	}
}
