/*
 * Edits a property through a drop-down AlphaBar: GetEditControl builds a fresh bar seeded from the
 * current value, and GetEditedValue returns its slider value unless the bar was cancelled or never
 * built. Hiding the bar closes the drop-down window.
 */
namespace ObdaVia
{
	using System;
	using System.Windows.Forms;
	public class alphabarPropertyEditor : PropertyEditorBase
	{
		public alphabarPropertyEditor()
		{
		}

		private AlphaBar _myControl = null;

		/// <summary>
		/// The setter moves the VisibleChanged handler from the old bar to the new one, so a
		/// replaced bar can no longer close the window.
		/// </summary>
		private AlphaBar myControl
		{
			get
			{
				return this._myControl;
			}

			set
			{
				EventHandler handler = this.myControl_VisibleChanged;
				if (this._myControl != null)
				{
					this._myControl.VisibleChanged -= handler;
				}

				this._myControl = value;
				if (this._myControl != null)
				{
					this._myControl.VisibleChanged += handler;
				}
			}
		}

		protected override Control GetEditControl(string PropertyName, object CurrentValue)
		{
			this.myControl = new AlphaBar();
			this.myControl.Visible = true;
			this.myControl.TrackBar1.Maximum = 175;
			// A value outside the slider's range, such as 200 against the maximum of 175, makes
			// this assignment throw.
			this.myControl.TrackBar1.Value = Convert.ToInt32(CurrentValue);
			this.myControl.lbl1.Text = this.myControl.TrackBar1.Value.ToString();
			return this.myControl;
		}

		protected override object GetEditedValue(Control EditControl, string PropertyName, object OldValue)
		{
			if (this.myControl == null)
			{
				return OldValue;
			}
			else if (this.myControl.IsCanceled)
			{
				return OldValue;
			}
			else
			{
				return this.myControl.TrackBar1.Value;
			}

		}

		private void myControl_VisibleChanged(object sender, EventArgs e)
		{
			if (!this.myControl.Visible)
			{
				this.CloseDropDownWindow();
			}

		}

	}

}
