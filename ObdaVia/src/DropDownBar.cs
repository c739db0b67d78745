using System.Drawing;
using System.Windows.Forms;

namespace ObdaVia {
	/// <summary>
	/// The slider that IntegerBar and AlphaBar show in the property grid's drop-down. Releasing the
	/// mouse on the slider or pressing Enter ends the edit, Escape cancels it; either way the bar
	/// hides itself, and its editor closes the drop-down when it sees the bar hidden.
	/// </summary>
	public abstract class DropDownBar : UserControl {

		public bool IsCanceled;

		/// <summary>
		/// Lays out the slider with its label on the right, which follows the slider as it moves.
		/// </summary>
		protected void Attach(TrackBar bar, Label label, int maximum, string unit) {
			bar.Minimum = 0;
			bar.Maximum = maximum;
			bar.TickFrequency = 10;
			bar.Dock = DockStyle.Fill;
			label.Dock = DockStyle.Right;
			label.Width = 40;
			label.TextAlign = ContentAlignment.MiddleRight;
			bar.ValueChanged += (sender, e) => label.Text = bar.Value.ToString() + unit;
			bar.MouseUp += (sender, e) => Hide();
			// Mono's property grid hands keys straight to the slider, without ProcessCmdKey.
			bar.KeyDown += (sender, e) => e.Handled = EndEdit(e.KeyData);
			Controls.Add(bar);
			Controls.Add(label);
			Size = new Size(220, 45);
		}

		protected override bool ProcessCmdKey(ref Message msg, Keys keyData) {
			return EndEdit(keyData) || base.ProcessCmdKey(ref msg, keyData);
		}

		bool EndEdit(Keys keyData) {
			if (keyData == Keys.Escape) {
				IsCanceled = true;
			}
			if (keyData == Keys.Escape || keyData == Keys.Enter) {
				Hide();
				return true;
			}
			return false;
		}
	}

	/// <summary>
	/// Drop-down of integerbarPropertyEditor: a percentage from 0 to 100.
	/// </summary>
	public class IntegerBar : DropDownBar {

		public TrackBar tb1 = new TrackBar();
		public Label lbl1 = new Label();

		public IntegerBar() {
			Attach(tb1, lbl1, 100, "%");
		}
	}

	/// <summary>
	/// Drop-down of alphabarPropertyEditor, which sets the slider's maximum itself.
	/// </summary>
	public class AlphaBar : DropDownBar {

		public TrackBar TrackBar1 = new TrackBar();
		public Label lbl1 = new Label();

		public AlphaBar() {
			Attach(TrackBar1, lbl1, 100, "");
		}
	}
}
