/*
 * Builds a demo window with a colour pallet, a picture shown through TGImageEngine, a property
 * grid editing a TGFadeEngine, and a save button. The form fades in from its Load handler. When a
 * first argument is given, a timer closes the form after that many seconds.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace ObdaVia.Example {
	/// <summary>
	/// One window with each ObdaVia component. It fades in, and closes after the seconds given on
	/// the command line, if any.
	/// </summary>
	static class Program {
		[STAThread]
		static void Main(string[] args) {
			Form form = new Form { Text = "ObdaVia", ClientSize = new Size(760, 420) };
			TGColorPallet pallet = new TGColorPallet { Location = new Point(10, 10) };
			// Picking a swatch repaints the form's background in the selected colour.
			pallet.ColorSelected += () => form.BackColor = pallet.SelectedColor;

			Bitmap picture = new Bitmap(160, 120);
			using (Graphics g = Graphics.FromImage(picture)) {
				g.Clear(Color.White);
				g.FillEllipse(Brushes.OrangeRed, 20, 10, 120, 100);
			}
			TGImageEngine images = new TGImageEngine { CurrentImage = picture };
			// Zoom(1) returns a copy at the picture's own size, and the Sepia button later swaps
			// in the processed copy.
			PictureBox box = new PictureBox { Location = new Point(310, 10), Size = new Size(160, 120), Image = images.Zoom(1) };
			Button sepia = new Button { Text = "Sepia", Location = new Point(310, 140) };
			sepia.Click += (sender, e) => box.Image = images.EffectImage(ImageMode.Sepia);

			// At 0.05 per step a full fade takes 20 steps, where the default of 0.01 takes 100.
			TGFadeEngine fader = new TGFadeEngine { Form = form, FadeIncrement = 0.05f };
			// Its StartOpacity and EndOpacity open the IntegerBar drop-down.
			PropertyGrid grid = new PropertyGrid { Location = new Point(480, 10), Size = new Size(270, 400), SelectedObject = fader };
			Button save = new Button { Text = "Save", Location = new Point(310, 180) };
			// ShowSaveEffect takes the form by ref; the tests show the same form comes back.
			save.Click += (sender, e) => new TGSaveEffect().ShowSaveEffect(ref form);

			form.Controls.AddRange(new Control[] { pallet, box, sepia, grid, save });
			form.Load += (sender, e) => fader.FadeIn();
			if (args.Length > 0) {
				// The argument is in seconds and Interval in milliseconds, so "3" gives 3000; a
				// non-numeric argument makes int.Parse throw before the form opens.
				Timer close = new Timer { Interval = int.Parse(args[0]) * 1000 };
				close.Tick += (sender, e) => form.Close();
				close.Start();
			}
			Application.Run(form);
		}
	}
}
