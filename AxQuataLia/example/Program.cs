using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace AxQuataLia.Example {
	/// <summary>
	/// A form hosting the grid, which fills a few cells once it is set up. It runs on Windows with
	/// the grid ActiveX control registered.
	/// </summary>
	static class Program {
		[STAThread]
		static void Main() {
			Form form = new Form { Text = "Grid", Width = 480, Height = 280 };
			AxTGUG grid = new AxTGUG { Dock = DockStyle.Fill };
			((ISupportInitialize)grid).BeginInit();
			grid.OnSetup += (sender, e) => {
				grid.Cols = 3;
				grid.Rows = 3;
				grid.QuickSetText(0, 0, "Item");
				grid.QuickSetText(0, 1, "Qty");
				grid.QuickSetText(0, 2, "Price");
				grid.QuickSetText(1, 0, "Paper");
				grid.QuickSetText(1, 1, "12");
				grid.QuickSetText(1, 2, "35.50");
			};
			form.Controls.Add(grid);
			((ISupportInitialize)grid).EndInit();
			Application.Run(form);
		}
	}
}
