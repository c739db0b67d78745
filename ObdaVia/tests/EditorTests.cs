/*
 * Runs the drop-down editors on TGFadeEngine's opacity properties, and the alpha editor, through
 * GridService. Its DropDownControl hands the edit control to a test action in place of a user.
 * Each action moves the slider and then presses Enter or Escape, either through the normal key
 * path or straight into the slider as Mono delivers keys. The tests then check the value EditValue
 * returns and whether CloseDropDown was called. Two further tests cover the save effect window and
 * the toolbox bitmaps.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Design;
using System.Reflection;
using System.Windows.Forms;
using System.Windows.Forms.Design;
using Xunit;

namespace ObdaVia.Tests {
	public class EditorTests {
		/// <summary>
		/// Stands in for the property grid: opens the drop-down by handing its control to the test.
		/// </summary>
		class GridService : IWindowsFormsEditorService, IServiceProvider {
			public Action<Control> User;
			public bool Closed;
			public object GetService(Type serviceType) {
				return serviceType == typeof(IWindowsFormsEditorService) ? this : null;
			}
			public void DropDownControl(Control control) {
				// EditValue continues only after this returns, as with a real modal drop-down, so
				// its result reflects whatever User did.
				User(control);
			}
			public void CloseDropDown() {
				Closed = true;
			}
			public DialogResult ShowDialog(Form dialog) {
				// These editors only open drop-downs, never dialogs.
				throw new NotSupportedException();
			}
		}

		static void Press(Control control, Keys key) {
			// Sends the Windows key-down message with the key code as wParam; PreProcessMessage
			// routes it through ProcessCmdKey, which the bar overrides.
			Message message = Message.Create(control.Handle, 0x100, (IntPtr)key, IntPtr.Zero);
			control.PreProcessMessage(ref message);
		}

		/// <summary>
		/// As Mono's property grid delivers a key: straight to the focused slider's window procedure.
		/// </summary>
		static void PressOnSlider(TrackBar slider, Keys key) {
			object[] message = { Message.Create(slider.Handle, 0x100, (IntPtr)key, IntPtr.Zero) };
			// WndProc is protected, so it is reached by reflection; this bypasses ProcessCmdKey,
			// and the key reaches only the slider's KeyDown handler.
			typeof(Control).GetMethod("WndProc", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(slider, message);
		}

		static UITypeEditor EditorOf(string property) {
			// Returns the editor attached to the named TGFadeEngine property, the same one a
			// property grid would use.
			return (UITypeEditor)TypeDescriptor.GetProperties(typeof(TGFadeEngine))[property].GetEditor(typeof(UITypeEditor));
		}

		[Fact]
		public void OpacityEditorTakesTheBarsValue() {
			UITypeEditor editor = EditorOf("StartOpacity");
			Assert.IsType<integerbarPropertyEditor>(editor);
			Assert.Equal(UITypeEditorEditStyle.DropDown, editor.GetEditStyle(null));
			string shown = null;
			GridService grid = new GridService {
				User = control => {
					IntegerBar bar = (IntegerBar)control;
					// The editor filled the slider and its label from the current value of 40 that
					// was passed in.
					Assert.Equal(40, bar.tb1.Value);
					Assert.Equal("40%", bar.lbl1.Text);
					bar.tb1.Value = 70;
					// The label follows the slider's ValueChanged, so its text is captured here
					// and checked after EditValue returns.
					shown = bar.lbl1.Text;
					// Enter hides the bar; its editor sees that through VisibleChanged and closes
					// the drop-down, which sets Closed.
					PressOnSlider(bar.tb1, Keys.Enter);
				}
			};
			Assert.Equal(70, editor.EditValue(null, grid, 40));
			Assert.Equal("70%", shown);
			Assert.True(grid.Closed);
		}

		[Fact]
		public void OpacityEditorKeepsTheOldValueWhenCanceled() {
			GridService grid = new GridService {
				User = control => {
					IntegerBar bar = (IntegerBar)control;
					bar.tb1.Value = 90;
					// Escape marks the bar as cancelled, so the old 40 comes back although the
					// slider was moved to 90.
					PressOnSlider(bar.tb1, Keys.Escape);
				}
			};
			Assert.Equal(40, EditorOf("EndOpacity").EditValue(null, grid, 40));
			Assert.True(grid.Closed);
		}

		[Fact]
		public void PlacingTheBarInAWindowNotYetShownDoesNotCloseTheDropDown() {
			using (Form dropDown = new Form()) {
				GridService grid = new GridService();
				grid.User = control => {
					// As Mono's grid does: the bar reports itself hidden inside the unshown window.
					dropDown.Controls.Add(control);
					Assert.False(grid.Closed);
					dropDown.Show();
					// Once the window is shown, Enter hides the bar again and the drop-down now
					// closes; the slider never moved, so 40 comes back.
					Press(control, Keys.Enter);
				};
				Assert.Equal(40, EditorOf("StartOpacity").EditValue(null, grid, 40));
				Assert.True(grid.Closed);
			}
		}

		[Fact]
		public void AlphaEditorTakesValuesUpTo175OrKeepsTheOldOne() {
			alphabarPropertyEditor editor = new alphabarPropertyEditor();
			GridService grid = new GridService {
				User = control => {
					AlphaBar bar = (AlphaBar)control;
					// The alpha editor raises the slider maximum to 175 itself, and its label
					// carries no unit.
					Assert.Equal(175, bar.TrackBar1.Maximum);
					Assert.Equal("150", bar.lbl1.Text);
					bar.TrackBar1.Value = 175;
					Assert.Equal("175", bar.lbl1.Text);
					Press(bar, Keys.Enter);
				}
			};
			Assert.Equal(175, editor.EditValue(null, grid, 150));
			Assert.True(grid.Closed);

			// The same editor instance is reused: Escape on the bar returns the old 150.
			grid.User = control => Press(control, Keys.Escape);
			Assert.Equal(150, editor.EditValue(null, grid, 150));
		}

		[Fact]
		public void SaveEffectShowsOverTheFormAndCloses() {
			using (Form form = new Form()) {
				form.Show();
				Form owner = form;
				// After the call the same form is still referenced and no frmEffect is left owned
				// by it or open.
				new TGSaveEffect().ShowSaveEffect(ref owner);
				Assert.Same(form, owner);
				Assert.Empty(form.OwnedForms);
				foreach (Form open in Application.OpenForms) {
					Assert.IsNotType<frmEffect>(open);
				}
			}
		}

		[Fact]
		public void ToolboxBitmapsAreEmbedded() {
			foreach (Type type in new[] { typeof(TGColorPallet), typeof(TGFadeEngine), typeof(TGImageEngine) }) {
				ToolboxBitmapAttribute attribute = (ToolboxBitmapAttribute)TypeDescriptor.GetAttributes(type)[typeof(ToolboxBitmapAttribute)];
				// GetImage returns null when the bitmap resource is not embedded with the type.
				Assert.NotNull(attribute.GetImage(type));
			}
		}
	}
}
