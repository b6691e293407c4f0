/*
 * Runs FrmAnticoag as the main window until it closes.
 */
namespace hi_anticoag
{
	static class Program
	{
		/// <summary>
		/// Windows Forms controls and dialogs need a single-threaded apartment.
		/// </summary>
		[System.STAThread]
		static void Main() => System.Windows.Forms.Application.Run(new FrmAnticoag());
	}
}
