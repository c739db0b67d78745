/*
 * Supplies an IntegerBar as the drop-down editor for int properties such as TGFadeEngine's
 * StartOpacity and EndOpacity. GetEditControl creates the control and loads the current value into
 * it. When the control becomes invisible, the drop-down window is closed, and GetEditedValue then
 * returns the bar's value unless the control reports that editing was canceled.
 */
using System;
using System.ComponentModel.Design;
using System.Windows.Forms;
using System.Drawing.Design;

namespace ObdaVia {
	public class integerbarPropertyEditor : PropertyEditorBase {

		protected override Control GetEditControl(string PropertyName,
		object CurrentValue) {

			myControl = new IntegerBar();
			myControl.Visible = true;

			myControl.tb1.Value = Convert.ToInt32(CurrentValue);
			// The label shows the value as a percent, so 35 is shown as "35%".
			myControl.lbl1.Text = myControl.tb1.Value.ToString() + "%";


			return myControl;

		}

		protected override object GetEditedValue(Control EditControl,
		string PropertyName, object OldValue) {

			// If no edit control has been created yet, the property keeps its old value.
			if (myControl == null) {
				return OldValue;
			}

			// If the user canceled it, ignore the new value.

			if (myControl.IsCanceled) {
				return OldValue;
			}

			return myControl.tb1.Value;

		}

		private IntegerBar _myControl;

		private IntegerBar myControl {
			get {
				return _myControl;
			}
			set {
				EventHandler visibleEventHandler = new EventHandler(myControl_VisibleChanged);
				if (_myControl != null) {
					_myControl.VisibleChanged -= visibleEventHandler;
				}
				_myControl = value;
				if (_myControl != null) {
					_myControl.VisibleChanged += visibleEventHandler;
				}
			}
		}

		private void myControl_VisibleChanged(object sender, System.EventArgs e) {
			if (myControl.Visible == false) {
				CloseDropDownWindow();
			}
		}

	}
}
