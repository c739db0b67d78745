namespace ObdaVia {

	/// <summary>
	/// The window TGSaveEffect shows briefly over the form being saved.
	/// </summary>
	public class frmEffect : System.Windows.Forms.Form {
	}

}
