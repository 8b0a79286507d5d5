using Xunit;

namespace Intermec.Device.IO.Tests
{
	/// <summary>
	/// How a driver result code that no rule lists is reported.
	/// </summary>
	public class NativeSdkErrorTests
	{
		const int UnknownError = unchecked((int)0xC19100FF);

		[Fact]
		public void UnlistedNegativeStatusThrowsWithHexCode()
		{
			RelayOptoException ex = Assert.Throws<RelayOptoException>(() => { SdkStatus.hResult = UnknownError; });
			Assert.Equal(UnknownError, ex.hResult);
			Assert.Equal("Error status in ITCRelayOptical.dll hResult C19100FF", ex.Message);
		}
	}
}
