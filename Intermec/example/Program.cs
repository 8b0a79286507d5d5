/*
 * Reads a refresh time and a wait in seconds from the arguments (defaults 100 and 30), opens the
 * board, and returns 1 if the constructor throws RelayOptoException. It then steps the relays
 * through single-relay and whole-mask changes, printing all 16 relay states after each step. It
 * prints the sensors once, subscribes to OptoChange and pumps messages until the wait ends, and
 * leaving the using block disposes the board.
 */
using System;
using System.Threading;
using System.Windows.Forms;
using Intermec.Device.IO;

namespace RelayOpticalExample
{
	/// <summary>
	/// Switches relays, reads the optical sensors and prints the OptoChange events of the
	/// opto-relay board. Arguments: [refresh time] [seconds to wait for sensor changes]
	/// </summary>
	class Program
	{
		[STAThread]
		static int Main(string[] args)
		{
			uint refreshTime = args.Length > 0 ? uint.Parse(args[0]) : 100;
			int waitSeconds = args.Length > 1 ? int.Parse(args[1]) : 30;

			RelayOptical board;
			try
			{
				board = new RelayOptical(refreshTime);
			}
			catch (RelayOptoException ex)
			{
				// The same code is printed twice, once in decimal and once in hex.
				Console.WriteLine("RelayOptical failed: hResult {0} (0x{0:X}): {1}", ex.hResult, ex.Message);
				return 1;
			}
			using (board)
			{
				Console.WriteLine("RelayOptical opened, refresh time {0}; bits are listed 0 to 15", refreshTime);

				board.Relay0 = true;
				PrintRelays(board, "Relay0 = true");
				board.Relay9 = true;
				PrintRelays(board, "Relay9 = true");
				board.Relay0 = false;
				PrintRelays(board, "Relay0 = false");
				// 0xF00F turns on relays 0 to 3 and 12 to 15, so it prints as 1111000000001111.
				board.SetAllRelays(0xF00F);
				PrintRelays(board, "SetAllRelays(0xF00F)");
				board.SetAllRelays(0);
				PrintRelays(board, "SetAllRelays(0)");

				bool[] opto = {
					board.Opto0, board.Opto1, board.Opto2, board.Opto3,
					board.Opto4, board.Opto5, board.Opto6, board.Opto7,
					board.Opto8, board.Opto9, board.Opto10, board.Opto11,
					board.Opto12, board.Opto13, board.Opto14, board.Opto15 };
				Console.WriteLine("Sensors:              {0}", Bits(opto));

				board.OptoChange += new OptoChangeEventHandler(OnOptoChange);
				Console.WriteLine("Waiting {0} s for sensor changes", waitSeconds);
				// The events arrive through the component's window control, so this thread
				// pumps its messages while it waits.
				DateTime end = DateTime.Now.AddSeconds(waitSeconds);
				// The loop runs for the full wait even if no event arrives, and the sleep keeps it
				// from spinning.
				while (DateTime.Now < end)
				{
					Application.DoEvents();
					Thread.Sleep(20);
				}
			}
			Console.WriteLine("Closed");
			return 0;
		}

		static void OnOptoChange(object sender, OptoChangeEventArgs e)
		{
			Console.WriteLine("OptoChange: state {0} changed {1}", Bits(e.State), Bits(e.Changed));
		}

		static void PrintRelays(RelayOptical b, string what)
		{
			bool[] relays = {
				b.Relay0, b.Relay1, b.Relay2, b.Relay3,
				b.Relay4, b.Relay5, b.Relay6, b.Relay7,
				b.Relay8, b.Relay9, b.Relay10, b.Relay11,
				b.Relay12, b.Relay13, b.Relay14, b.Relay15 };
			// The label is padded to 22 characters, the width of the "Sensors:" prefix, so the bit
			// strings line up.
			Console.WriteLine("{0,-22}relays {1}", what + ":", Bits(relays));
		}

		// Bit 0 first: "1" for on/blocked/changed, "0" otherwise.
		static string Bits(bool[] bits)
		{
			char[] c = new char[bits.Length];
			for (int i = 0; i < bits.Length; i++)
			{
				c[i] = bits[i] ? '1' : '0';
			}
			return new string(c);
		}
	}
}
