namespace Intermec.Device.IO
{
	/// <summary>
	/// Handler of RelayOptical.OptoChange, raised when one or more optical sensors change
	/// </summary>
	/// <param name="sender">The RelayOptical that saw the change</param>
	/// <param name="e">State and changed mask of the 16 sensors</param>
	public delegate void OptoChangeEventHandler(object sender, OptoChangeEventArgs e);
}
