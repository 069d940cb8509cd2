namespace QUABERA.My
{
	/// <summary>
	/// VB の My.Computer に当たるもの（Launcher.cs の My.MyProject.Computer.Network 用）
	/// </summary>
	internal static class MyProject
	{
		private static readonly Microsoft.VisualBasic.Devices.Computer computer = new Microsoft.VisualBasic.Devices.Computer();

		internal static Microsoft.VisualBasic.Devices.Computer Computer
		{
			get { return computer; }
		}
	}
}
