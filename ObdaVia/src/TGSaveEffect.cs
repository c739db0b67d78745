/*
 * Shows a frmEffect window owned by the given form, then closes it at once.
 */
namespace ObdaVia {

	public class TGSaveEffect {
		public TGSaveEffect() {
		}
		public void ShowSaveEffect(ref System.Windows.Forms.Form pForm) {
			ObdaVia.frmEffect pfrmEffect = new ObdaVia.frmEffect();
			pfrmEffect.Show(pForm);
			pfrmEffect.Close();
		}
	}

}
