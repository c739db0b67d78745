using System;
using System.ComponentModel;
using System.Drawing.Design;
using System.Windows.Forms;
using System.Windows.Forms.Design;

namespace ObdaVia {
	/// <summary>
	/// Edits a value in the property grid's drop-down. The control from GetEditControl is opened
	/// through the grid's editor service, and whatever GetEditedValue makes of it once the drop-down
	/// has closed becomes the new value.
	/// </summary>
	public abstract class PropertyEditorBase : UITypeEditor {

		private IWindowsFormsEditorService editorService;
		private Control editControl;

		protected abstract Control GetEditControl(string PropertyName, object CurrentValue);

		protected abstract object GetEditedValue(Control EditControl, string PropertyName, object OldValue);

		public override UITypeEditorEditStyle GetEditStyle(ITypeDescriptorContext context) {
			return UITypeEditorEditStyle.DropDown;
		}

		public override object EditValue(ITypeDescriptorContext context, IServiceProvider provider, object value) {
			editorService = (IWindowsFormsEditorService)provider.GetService(typeof(IWindowsFormsEditorService));
			// Without the grid's editor service there is no drop-down, and the value stays.
			if (editorService == null) {
				return value;
			}
			string propertyName = context == null || context.PropertyDescriptor == null ? null : context.PropertyDescriptor.Name;
			editControl = GetEditControl(propertyName, value);
			// Returns once the drop-down is closed, by CloseDropDownWindow or by the user leaving it.
			editorService.DropDownControl(editControl);
			return GetEditedValue(editControl, propertyName, value);
		}

		/// <summary>
		/// A drop-down that is not on screen yet is left alone: Mono reports the edit control hidden
		/// while it is still being placed in the drop-down's window.
		/// </summary>
		protected void CloseDropDownWindow() {
			if (editorService != null && (editControl.Parent == null || editControl.Parent.Visible)) {
				editorService.CloseDropDown();
			}
		}
	}
}
