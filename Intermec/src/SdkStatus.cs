/*
 * Keeps the latest result code from the relay and optical driver in one static field shared by all
 * callers. Setting hResult turns any negative code into a RelayOptoException with a readable
 * message. The value is stored before the throw, so it can still be read afterwards.
 */
using Intermec.Device.IO;

namespace Intermec
{
	/// <summary>
	/// Internal class to hold the last hResult and raise an exception on error
	/// </summary>
	internal class SdkStatus
	{

		/// Display Message
		static string message;

		/// Last hResult from driver
		static int _lasthResult=0;
		
		internal static int hResult
		{
			get
			{
				return _lasthResult;
			}
			set
			{
				_lasthResult=value;

				// Only negative codes throw; zero and positive codes, ITC_SUCCESS among them, are
				// stored silently.
				if(_lasthResult < 0 )
				{
					switch(_lasthResult)
					{
						case NativeSdkError.OPTO_DLL_NOT_LOADED :
							message = "Driver not installed.";
							break;
						case -1047461840 :
							message = "Missing files, install OptoRelay.CAB ";
							break;
						case -1047461839 :
							message = "Device has not yet been attached to the USB interface.";
							break;
						case -104 :
							message = "Missing files, Driver not loaded, This is not a supported device, or install needed. ";
							break;
						case -105 :
							message = "Failed to create named event to get notification of Optical input change";
							break;
						default: 
							// Unlisted codes are shown in hex, e.g. -1 gives "FFFFFFFF".
							message = "Error status in ITCRelayOptical.dll hResult "
									+ _lasthResult.ToString("X");
							break;
					}
					throw new RelayOptoException(_lasthResult, message );
				}
			}
		}
	}
}
