/*
 * Each fade runs on a timer, so every test starts a fade, pumps messages with WinForms.RunUntil
 * until the matching completion event fires, and then checks opacity, visibility and closing.
 * Other tests cover clamping of the settings, with one change event per assignment, and calls made
 * with no form set.
 */
using System.Drawing;
using System.Windows.Forms;
using Xunit;

namespace ObdaVia.Tests {
	public class TGFadeEngineTests {
		[Fact]
		public void FadeInWithTheDefaultsReachesFullOpacity() {
			using (Form form = new Form()) {
				form.Show();
				TGFadeEngine engine = new TGFadeEngine { Form = form };
				Assert.Equal(0.01f, engine.FadeIncrement);
				int ticks = 0;
				bool complete = false;
				engine.FadingIn += () => ticks++;
				engine.FadeInComplete += () => complete = true;
				engine.FadeIn();
				WinForms.RunUntil(() => complete);
				// One FadingIn per step: 100 steps of 0.01 reach full opacity.
				Assert.Equal(100, ticks);
				Assert.Equal(1.0, form.Opacity, 2);
				// An end that is no whole number of steps away stops the fade at the first step past it.
				engine.EndOpacity = 50;
				engine.FadeIncrement = 0.03f;
				complete = false;
				engine.FadeIn();
				WinForms.RunUntil(() => complete);
				// With steps of 0.03, 16 steps reach 0.48 and 17 reach 0.51, the first value at or
				// past 0.50.
				Assert.Equal(0.51, form.Opacity, 2);
			}
		}

		[Fact]
		public void FadeoutEndsAtTheStartOpacityAndClosesWhenAsked() {
			Form kept = new Form();
			kept.Show();
			TGFadeEngine engine = new TGFadeEngine { Form = kept, FadeIncrement = 0.1f, StartOpacity = 20 };
			bool complete = false;
			engine.FadeOutComplete += () => complete = true;
			// Fades down by 0.1 to StartOpacity 20, that is 0.2, and false leaves the form open.
			engine.Fadeout(false);
			WinForms.RunUntil(() => complete);
			Assert.Equal(0.2, kept.Opacity, 2);
			Assert.False(engine.Closed);
			Assert.True(kept.Visible);
			// The same holds for a start that is no whole number of steps below the opacity.
			kept.Opacity = 1;
			engine.FadeIncrement = 0.03f;
			complete = false;
			engine.Fadeout(false);
			WinForms.RunUntil(() => complete);
			// From 1.0 in steps of 0.03, 26 steps give 0.22 and 27 give 0.19, the first value at
			// or below 0.20.
			Assert.Equal(0.19, kept.Opacity, 2);

			Form closed = new Form();
			closed.Show();
			bool formClosed = false;
			closed.FormClosed += (sender, e) => formClosed = true;
			engine.Form = closed;
			complete = false;
			// The same engine now drives a second form, and true closes it once the fade ends.
			engine.Fadeout(true);
			WinForms.RunUntil(() => complete);
			Assert.True(engine.Closed);
			Assert.True(formClosed);
			// kept is not in a using block, so it is disposed by hand.
			kept.Dispose();
		}

		[Fact]
		public void NewFormFadesInShownAndOutHidden() {
			using (Form newForm = new Form()) {
				TGFadeEngine engine = new TGFadeEngine { FadeIncrement = 0.25f };
				bool fadedIn = false, fadedOut = false;
				engine.NewFormFadeInComplete += () => fadedIn = true;
				engine.NewFormFadeOutComplete += () => fadedOut = true;
				engine.FadeNewFormIn(newForm);
				// FadeNewFormIn shows the form at once, before any timer tick; at 0.25 it takes
				// four steps to reach 1.0.
				Assert.True(newForm.Visible);
				WinForms.RunUntil(() => fadedIn);
				Assert.Equal(1.0, newForm.Opacity, 2);
				engine.FadeNewFormOut(newForm);
				WinForms.RunUntil(() => fadedOut);
				Assert.False(newForm.Visible);
			}
		}

		[Fact]
		public void CrossfadeShowsTheNewFormOverTheOldAndHidesTheOld() {
			using (Form outgoing = new Form { StartPosition = FormStartPosition.Manual, Location = new Point(40, 30) })
			using (Form incoming = new Form()) {
				outgoing.Show();
				TGFadeEngine engine = new TGFadeEngine { FadeIncrement = 0.25f };
				bool complete = false;
				engine.CrossFadeComplete += () => complete = true;
				engine.Crossfade(outgoing, incoming);
				// The incoming form is moved onto the outgoing one and shown immediately; the
				// outgoing form is hidden only once the crossfade completes.
				Assert.Equal(outgoing.Location, incoming.Location);
				Assert.True(incoming.Visible);
				WinForms.RunUntil(() => complete);
				Assert.False(outgoing.Visible);
				Assert.Equal(1.0, incoming.Opacity, 2);
			}
		}

		[Fact]
		public void SettingsAreClampedAndAnnounced() {
			TGFadeEngine engine = new TGFadeEngine();
			int changes = 0;
			engine.StartOpacityChanged += () => changes++;
			engine.EndOpacityChanged += () => changes++;
			engine.SpeedChanged += () => changes++;
			engine.FadeIncrementChanged += () => changes++;
			// StartOpacity and EndOpacity clamp to 0..100, Speed to at least 1, and FadeIncrement
			// to 0..1, with 0.004 becoming 0.
			engine.StartOpacity = -5;
			Assert.Equal(0, engine.StartOpacity);
			engine.StartOpacity = 150;
			Assert.Equal(100, engine.StartOpacity);
			engine.EndOpacity = -1;
			Assert.Equal(0, engine.EndOpacity);
			engine.EndOpacity = 101;
			Assert.Equal(100, engine.EndOpacity);
			engine.Speed = 0;
			Assert.Equal(1, engine.Speed);
			engine.FadeIncrement = 2f;
			Assert.Equal(1f, engine.FadeIncrement);
			engine.FadeIncrement = -1f;
			Assert.Equal(0f, engine.FadeIncrement);
			engine.FadeIncrement = 0.004f;
			Assert.Equal(0f, engine.FadeIncrement);
			// Eight assignments give eight events, so each assignment is announced even when
			// clamping repeats a value, as 0.004 does after -1.
			Assert.Equal(8, changes);
		}

		[Fact]
		public void FadeInWithoutAFormDoesNothing() {
			TGFadeEngine engine = new TGFadeEngine();
			// Without a Form, neither call starts a fade, and Closed stays false.
			engine.FadeIn();
			engine.Fadeout(true);
			Assert.False(engine.Closed);
		}
	}
}
