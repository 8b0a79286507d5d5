using Xunit;

namespace Intermec.Device.IO.Tests
{
	/// <summary>
	/// The rules that sort and describe the driver's result codes.
	/// </summary>
	public class NativeSdkErrorTests
	{
		const int UnknownError = unchecked((int)0xC19100FF);
		const int UnknownWarning = unchecked((int)0x809100FF);
		const int UnknownInfo = 0x409100FF;

		[Fact]
		public void OnlyErrorSeverityIsAnError()
		{
			Assert.True(NativeSdkError.IsError(NativeSdkError.DEVICE_NOT_ATTACHED));
			Assert.False(NativeSdkError.IsSuccess(NativeSdkError.DEVICE_NOT_ATTACHED));
			Assert.False(NativeSdkError.IsError(UnknownWarning));
			Assert.True(NativeSdkError.IsSuccess(UnknownWarning));
			Assert.False(NativeSdkError.IsError(UnknownInfo));
			Assert.True(NativeSdkError.IsSuccess(NativeSdkError.ITC_SUCCESS));
		}

		[Fact]
		public void NotSupportedIsOneCode()
		{
			Assert.True(NativeSdkError.IsNotSupported(NativeSdkError.ITC_ERROR_FUNCTION_NOT_SUPPORTED));
			Assert.False(NativeSdkError.IsNotSupported(NativeSdkError.ITC_ERROR));
		}

		[Fact]
		public void MessagesFollowCodeThenSeverity()
		{
			Assert.Equal("The OptoRelay.cab file has not been installed on this device",
				NativeSdkError.MapToMessage(NativeSdkError.OPTO_DLL_NOT_LOADED));
			Assert.Equal("SDK function failed!", NativeSdkError.MapToMessage(NativeSdkError.ITC_FAIL));
			Assert.Equal("Unknown SDK Error.", NativeSdkError.MapToMessage(UnknownError));
			Assert.Equal("Unknown SDK warning, information or success.", NativeSdkError.MapToMessage(UnknownWarning));
		}

		[Fact]
		public void UnlistedNegativeStatusThrowsWithHexCode()
		{
			RelayOptoException ex = Assert.Throws<RelayOptoException>(() => { SdkStatus.hResult = UnknownError; });
			Assert.Equal(UnknownError, ex.hResult);
			Assert.Equal("Error status in ITCRelayOptical.dll hResult C19100FF", ex.Message);
		}
	}
}
