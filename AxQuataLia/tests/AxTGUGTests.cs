/*
 * Checks the AxTGUG wrapper through its event sink, AxTGUGEventMulticaster, without a live grid
 * control. Each sink method is called the way the control would call it. The tests then check that
 * the matching wrapper event is raised with the wrapper as sender, and that values a handler
 * writes to ref arguments come back to the caller. Other tests check that members used before the
 * control exists throw an error naming the member, that Font falls back to the base font, and that
 * every wrapper property carries the same DispId as the control's interface.
 */
using System;
using System.Drawing;
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using Xunit;

namespace AxQuataLia.Tests {
	public class AxTGUGTests {
		[Fact]
		public void EditStartAnswerGoesBackToTheGrid() {
			AxTGUG grid = new AxTGUG();
			AxTGUGEventMulticaster sink = new AxTGUGEventMulticaster(grid);
			object sender = null;
			grid.OnEditStart += (s, e) => {
				sender = s;
				// e.allow arrives holding the value the sink was given, and the handler refuses
				// only the cell at column 3, row 7.
				e.allow = e.col != 3 || e.row != 7;
			};
			bool allow = true;
			// The sink is called as the control would call it, and allow comes back false because
			// the handler overwrote e.allow.
			sink.OnEditStart(3, 7, ref allow);
			Assert.Same(grid, sender);
			Assert.False(allow);
			// allow is reset so that a true result on the next call can only come from the handler
			// leaving it true.
			allow = true;
			sink.OnEditStart(3, 8, ref allow);
			Assert.True(allow);
		}

		[Fact]
		public void WithoutHandlersTheGridsValuesStay() {
			// No handler is subscribed, so each call must return without throwing and leave its
			// ref values exactly as passed: allow stays true and key stays 13.
			AxTGUGEventMulticaster sink = new AxTGUGEventMulticaster(new AxTGUG());
			bool allow = true;
			short key = 13;
			sink.OnEditContinue(1, 1, 2, 2, ref allow);
			sink.OnEditVerify(1, 1, ref key);
			sink.OnSetup();
			Assert.True(allow);
			Assert.Equal(13, key);
		}

		/// <summary>
		/// Records what one handler of any grid event receives, and changes every value it may.
		/// </summary>
		class Recorder {
			public object Sender;
			public object Args;
			/// <summary>
			/// Names are matched ignoring case because event-argument fields may differ in case
			/// from the interface parameters, as e.col does against Col.
			/// </summary>
			public readonly System.Collections.Generic.Dictionary<string, object> Received = new System.Collections.Generic.Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
			public void Record(object sender, object e) {
				Sender = sender;
				Args = e;
				foreach (FieldInfo field in e.GetType().GetFields(BindingFlags.Public | BindingFlags.Instance)) {
					object value = field.GetValue(e);
					Received[field.Name] = value;
					// bool and short values are changed so that a ref argument visibly changes on
					// its way back, for example true becomes false and a short 5 becomes 1005;
					// int, string and object values are left as they are.
					if (value is bool) field.SetValue(e, !(bool)value);
					if (value is short) field.SetValue(e, (short)((short)value + 1000));
				}
			}
		}

		[Fact]
		public void EveryGridEventIsRaisedWithItsArguments() {
			AxTGUG grid = new AxTGUG();
			AxTGUGEventMulticaster sink = new AxTGUGEventMulticaster(grid);
			MethodInfo record = typeof(Recorder).GetMethod("Record");
			// Every method of the control's event interface is driven. Pinning the count at 53
			// makes a newly added interface method fail here until the test is revisited.
			MethodInfo[] methods = typeof(QuataLia._DAX_UGEvents).GetMethods();
			Assert.Equal(53, methods.Length);
			foreach (MethodInfo method in methods) {
				Recorder recorder = new Recorder();
				// The wrapper event must carry the interface method's name; if it is missing,
				// GetEvent returns null and the next line throws.
				EventInfo gridEvent = typeof(AxTGUG).GetEvent(method.Name);
				gridEvent.AddEventHandler(grid, Delegate.CreateDelegate(gridEvent.EventHandlerType, recorder, record));
				ParameterInfo[] parameters = method.GetParameters();
				object[] args = parameters.Select((p, i) => Sample(p.ParameterType, i)).ToArray();
				// Invoke writes ref results back into args, so this shallow copy keeps what was
				// sent for comparison.
				object[] sent = (object[])args.Clone();
				method.Invoke(sink, args);

				Assert.Same(grid, recorder.Sender);
				Assert.NotNull(recorder.Args);
				FieldInfo[] fields = recorder.Args.GetType().GetFields(BindingFlags.Public | BindingFlags.Instance);
				// Each parameter must map to exactly one public field of the event arguments.
				Assert.Equal(parameters.Length, fields.Length);
				for (int i = 0; i < parameters.Length; i++) {
					FieldInfo field = fields.Single(f => string.Equals(f.Name, parameters[i].Name, StringComparison.OrdinalIgnoreCase));
					if (parameters[i].ParameterType.IsByRef) {
						// The handler's change comes back to the grid.
						Assert.Equal(field.GetValue(recorder.Args), args[i]);
						// Every ref parameter in the interface is bool or short, so the recorder's
						// flip or +1000 always makes it differ from what was sent.
						Assert.NotEqual(sent[i], args[i]);
					}
					// Every argument reaches the handler as it was sent.
					Assert.Equal(sent[i], recorder.Received[parameters[i].Name]);
				}
			}
		}

		/// <summary>
		/// Gives each parameter a value derived from its position, so two parameters of the same
		/// type differ: a short at position 0 is 2, an int at position 1 is 101, and bools
		/// alternate. Any other type, such as the IUnknown data object, gets a fresh object that
		/// equals only itself.
		/// </summary>
		static object Sample(Type type, int position) {
			if (type.IsByRef) type = type.GetElementType();
			if (type == typeof(short)) return (short)(position + 2);
			if (type == typeof(int)) return position + 100;
			if (type == typeof(bool)) return position % 2 == 0;
			if (type == typeof(string)) return "text " + position;
			return new object();
		}

		[Fact]
		public void MembersOfAGridNotCreatedThrowNamingThemselves() {
			// The grid is never added to a form or initialised, so its control object does not
			// exist, and every member must throw InvalidActiveXStateException. ToString includes
			// the message, so the member's name must appear there.
			AxTGUG grid = new AxTGUG();
			AssertNamed("Rows", () => grid.Rows = 5);
			AssertNamed("FormatString", () => grid.FormatString.ToString());
			AssertNamed("QuickSetText", () => grid.QuickSetText(1, 1, "x"));
			AssertNamed("get_CellForeColor", () => grid.get_CellForeColor(1, 1));
			AssertNamed("AboutBox", grid.AboutBox);
		}

		static void AssertNamed(string member, Action use) {
			AxHost.InvalidActiveXStateException thrown = Assert.Throws<AxHost.InvalidActiveXStateException>(use);
			Assert.Contains(member, thrown.ToString());
		}

		[Fact]
		public void FontFallsBackToTheBaseFont() {
			AxTGUG grid = new AxTGUG();
			// With no font set, the wrapper reports the base control's default font.
			Assert.Equal(Control.DefaultFont, grid.Font);
			Font bold = new Font(FontFamily.GenericSansSerif, 12f, FontStyle.Bold);
			grid.Font = bold;
			Assert.Equal(bold, grid.Font);
		}

		[Fact]
		public void PropertiesForwardToTheControlsDispIds() {
			// DeclaredOnly keeps inherited AxHost properties out, so only the wrapper's own
			// properties are compared. A property that is missing on the control interface, or
			// lacks DispId, gives null here and the test fails with an exception.
			foreach (PropertyInfo property in typeof(AxTGUG).GetProperties(BindingFlags.Public | BindingFlags.Instance | BindingFlags.DeclaredOnly)) {
				DispIdAttribute wrapper = property.GetCustomAttribute<DispIdAttribute>();
				PropertyInfo control = typeof(QuataLia._DAX_UG).GetProperty(property.Name);
				Assert.Equal(wrapper.Value, control.GetCustomAttribute<DispIdAttribute>().Value);
			}
		}
	}
}
