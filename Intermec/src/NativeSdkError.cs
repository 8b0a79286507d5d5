using Microsoft.Win32;

namespace Intermec{
	/// <summary>
	/// Internal class to interpret an SDK error
	/// </summary>
	internal class NativeSdkError
	{
		#region Constrictor
		/// <summary>
		/// There is no reason to contruct this class
		/// </summary>
		private NativeSdkError()
		{
		}
		#endregion
		#region Common ITC error codes
		/// <summary>
		/// Calling a function that is not supported on the operating system.
		/// </summary>
		public const int ITC_ERROR_FUNCTION_NOT_SUPPORTED = -1047461852;
	
		/// <summary>
		/// Success!
		/// </summary>
		public const int ITC_SUCCESS = 26279936;
	
		/// <summary>
		/// A General Error
		/// </summary>
		public const int ITC_ERROR = -1047461888;

		/// <summary>
		/// A general fail, but reason not refered in another return code.
		/// </summary>
		public const int ITC_FAIL = -1047461887;

		/// <summary>
		/// OptoRelay error of some sort
		/// </summary>
		public const int OPTO_DLL_NOT_LOADED = -1047461851;

		/// <summary>
		/// OptoRelay device not attached to USB
		/// </summary>
		public const int DEVICE_NOT_ATTACHED = -1047461841;
		
		#region IDL internal constants
		/// <summary>
		/// Codes keep severity in the top two bits (ITC_SEVERITY_BITPOS 30) and a twelve-bit
		/// facility from bit 16 (ITC_FACILITIES_MASK). The private helpers below read codes through
		/// these constants.
		/// </summary>
		private const int ITC_SEVERITY_BITPOS        = 30;
		private const int ITC_FACILITIES_MASK        = 0x0FFF0000;
		private const int ITC_FACILITY_BITPOS        = 16;
		private const int ITC_MAXFACILITY_VALUE      = 0xFFF;
		private const int ITC_SUCCESS_SEVERITY       = 0x0;
		private const int ITC_INFORMATIONAL_SEVERITY = 0x1;
		private const int ITC_WARNING_SEVERITY       = 0x2;
		private const int ITC_ERROR_SEVERITY         = 0x3;
		private const int ITC_SEVERITY_MASK          = 0x3;
					
		/// Masks
		private const int ITC_MASK_SEVERITY = unchecked((int)0xC0000000);

		/// Severity Values
		private const int ITC_SEVERITYVALUE_ERROR   = unchecked((int)0xC0000000);
		/// <summary>
		/// Each severity value is the two-bit severity shifted left by ITC_SEVERITY_BITPOS. For
		/// example, warning 0x2 &lt;&lt; 30 gives 0x80000000.
		/// </summary>
		private const int ITC_SEVERITYVALUE_WARN    = unchecked((int)0x80000000);
		private const int ITC_SEVERITYVALUE_INFO    = unchecked((int)0x40000000);
		private const int ITC_SEVERITYVALUE_SUCCESS = unchecked((int)0x00000000);
        #endregion

		#endregion
		
		#region Public Methods
		/// <summary>
		/// Is this a Success code?
		/// </summary>
		/// <param name="Err">The error number being checked</param>
		/// <returns>True if a successful result of the SDK call.</returns>

		public static bool IsSuccess(int Err)
		{
			// Any code whose top two bits are not both set counts as success, so warning and
			// informational codes also return true here.
			return ITC_ISOK(Err);
		}
		/// <summary>
		/// Is this an error code?
		/// </summary>
		/// <param name="Err">The error number to check.</param>
		/// <returns>Tue if an error, false otherwise.</returns>

		public static bool IsError(int Err)
		{
			// Only the error severity, with both top bits set, returns true. Warning and
			// informational codes return false.
			return ITC_ISERROR(Err);
		}
		/// <summary>
		/// Is this a Not Supported Code?
		/// </summary>
		/// <param name="Err">The error number being checked</param>
		/// <returns>True if ITC_ERROR_FUNCTION_NOT_SUPPORTED, false if not</returns>

		public static bool IsNotSupported(int Err)
		{
			// This is an exact match on one code. Every other failure returns false, even when
			// IsError would return true.
			if (NativeSdkError.ITC_ERROR_FUNCTION_NOT_SUPPORTED!= Err){
				return false;
			}
			return true;
		}
		#endregion

		#region Internal Methods
		/// <summary>
		/// Returns a string describing the given error
		/// </summary>
		/// <param name="Err">The error number to describe</param>
		/// <returns>The message for the error</returns>
		internal static string MapToMessage(int Err)
		{
            string ErrorMessage;
			// Known codes get fixed text. ITC_ERROR and ITC_FAIL share the same message.
			switch(Err)
			{
				case ( NativeSdkError.ITC_ERROR_FUNCTION_NOT_SUPPORTED ):
					ErrorMessage = "The IDL function is not supported by the target platform.";
					break;
				case ( NativeSdkError.ITC_SUCCESS ):
					ErrorMessage = "SDK function succeeded.";
					break;
				case ( NativeSdkError.ITC_ERROR ):
					ErrorMessage = "SDK function failed!";
					break;
				case ( NativeSdkError.ITC_FAIL ):
					ErrorMessage = "SDK function failed!";
					break;
                case NativeSdkError.OPTO_DLL_NOT_LOADED:
                    ErrorMessage = "The OptoRelay.cab file has not been installed on this device";
                    break;
                case NativeSdkError.DEVICE_NOT_ATTACHED:
                    ErrorMessage = "Device Not Attached.  The Opto Relay device has not been plugged into the USB";
                    break;
				default:
                    // Unlisted codes are sorted by severity alone. Anything outside the error
                    // severity gets the non-error text.
                    if ( ITC_ISOK( Err ) ) {
					    ErrorMessage = "Unknown SDK warning, information or success.";
                    } else {
					    ErrorMessage = "Unknown SDK Error.";
                    }
					break;
			}			
			return ErrorMessage;
		}
		/// <summary>
		/// Is this a good exit code?
		/// </summary>
		/// <param name="err">The Error Code to check</param>
		/// <returns>True if not an error</returns>
		private static bool ITC_ISOK(int err)
		{
			// Masking with 0xC0000000 tests both severity bits at once. For example, a warning
			// 0x80000000 masks to 0x80000000, which differs from the error value, so it counts as
			// OK.
			if ((err & ( NativeSdkError.ITC_MASK_SEVERITY)) == (NativeSdkError.ITC_SEVERITYVALUE_ERROR))
			{
				return false;
			}			
			return true;
		}
		private static bool ITC_ISSUCCESS(int err)
		{
			// The shift on an int keeps the sign, so the result is compared as a signed number.
			// For example, 0x40000000 >> 30 gives 1.
			if (err >> (NativeSdkError.ITC_SEVERITY_BITPOS) != (NativeSdkError.ITC_SUCCESS_SEVERITY))
			{
				return false;
			}
			return true;
		}
		private static bool ITC_ISINFO(int err)
		{			
			if (err >> (NativeSdkError.ITC_SEVERITY_BITPOS) != (NativeSdkError.ITC_INFORMATIONAL_SEVERITY))
			{
				return false;
			}
			return true;
		}
		private static bool ITC_ISWARNING(int err)
		{			
			if (err >> (NativeSdkError.ITC_SEVERITY_BITPOS) != (NativeSdkError.ITC_WARNING_SEVERITY))
			{
				return false;
			}
			return true;
		}
		private static bool ITC_ISERROR(int err)
		{
			if ((err & (NativeSdkError.ITC_MASK_SEVERITY)) != (NativeSdkError.ITC_SEVERITYVALUE_ERROR))
			{
				return false;
			}
			return true;
		}		
		private static int ITC_FACILITY(int err)
		{
			// This masks first, then shifts down. For example, 0x00AB1234 & 0x0FFF0000 gives
			// 0x00AB0000, and >> 16 gives 0xAB.
			return ((err & (NativeSdkError.ITC_FACILITIES_MASK)) >> (NativeSdkError.ITC_FACILITY_BITPOS));
		}
		#endregion


	}
	}
