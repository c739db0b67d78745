/*
 * Tests the event provider against in-memory fakes of a connectable grid. Grid hands out a
 * ConnectionPoint that records each advised sink under an increasing cookie, and Raise calls a
 * source-interface method on every recorded sink. ProviderFor builds the provider through the
 * ComEventInterface attribute; each test then adds or removes handlers, raises events or disposes,
 * and inspects the recorded sinks.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using Xunit;

namespace QuataLia.Tests {
	public class EventProviderTests {
		/// <summary>
		/// Stands in for the grid's connection point: keeps each advised sink under its cookie.
		/// </summary>
		class ConnectionPoint : IConnectionPoint {
			public readonly Dictionary<int, object> Sinks = new Dictionary<int, object>();
			/// <summary>
			/// Starts at 0, so cookies run 1, 2, 3; in the removal test the two OnTabSelected
			/// handlers and the OnHint handler get them in that order.
			/// </summary>
			int lastCookie;
			public void Advise(object pUnkSink, out int pdwCookie) {
				pdwCookie = ++lastCookie;
				Sinks.Add(pdwCookie, pUnkSink);
			}
			public void Unadvise(int dwCookie) {
				// Remove returns false for a cookie never issued or already removed, so an extra
				// or wrong Unadvise fails the test.
				Assert.True(Sinks.Remove(dwCookie), "unknown cookie");
			}
			public void Raise(Action<_DAX_UGEvents> call) {
				// ToList copies the sinks first, so a handler that changes subscriptions while an
				// event is raised cannot break the enumeration.
				foreach (object sink in Sinks.Values.ToList()) call((_DAX_UGEvents)sink);
			}
			public void GetConnectionInterface(out Guid pIID) { throw new NotSupportedException(); }
			public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC) { throw new NotSupportedException(); }
			public void EnumConnections(out IEnumConnections ppEnum) { throw new NotSupportedException(); }
		}

		class Grid : IConnectionPointContainer {
			public readonly ConnectionPoint Point = new ConnectionPoint();
			public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP) {
				Assert.Equal(typeof(_DAX_UGEvents).GUID, riid);
				ppCP = Point;
			}
			public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum) { throw new NotSupportedException(); }
		}

		/// <summary>
		/// Makes the provider as the runtime does for a subscription on a TGUGClass: from the
		/// ComEventInterface mark of _DAX_UGEvents_Event.
		/// </summary>
		static _DAX_UGEvents_Event ProviderFor(object grid) {
			ComEventInterfaceAttribute mark = typeof(_DAX_UGEvents_Event).GetCustomAttributes(typeof(ComEventInterfaceAttribute), false).Cast<ComEventInterfaceAttribute>().Single();
			Assert.Equal(typeof(_DAX_UGEvents), mark.SourceInterface);
			try {
				// Both binding flags let the constructor be found whether or not it is public; the
				// grid is its only argument.
				return (_DAX_UGEvents_Event)Activator.CreateInstance(mark.EventProvider, BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public, null, new[] { grid }, null);
			} catch (TargetInvocationException e) {
				// Unwrapping lets tests assert on the exception the constructor itself threw.
				throw e.InnerException;
			}
		}

		[Fact]
		public void EachHandlerGetsItsOwnSinkThatForwardsOnlyItsEvent() {
			Grid grid = new Grid();
			_DAX_UGEvents_Event events = ProviderFor(grid);
			int setups = 0;
			events.OnSetup += () => setups++;
			events.OnColSizing += (short col, ref short size) => size = (short)(size + col);
			Assert.Equal(2, grid.Point.Sinks.Count);

			grid.Point.Raise(sink => sink.OnSetup());
			Assert.Equal(1, setups);
			short width = 40;
			grid.Point.Raise(sink => sink.OnColSizing(2, ref width));
			// The handler adds the column to the size: 40 + 2 = 42, written back through the ref
			// parameter.
			Assert.Equal(42, width);
			// No sink has a handler for this one, so each ignores it.
			grid.Point.Raise(sink => sink.OnHitBottom(1, 2, 3));
		}

		[Fact]
		public void RemovingAHandlerUnadvisesItsSinkOnly() {
			Grid grid = new Grid();
			_DAX_UGEvents_Event events = ProviderFor(grid);
			List<string> calls = new List<string>();
			_DAX_UGEvents_OnTabSelectedEventHandler first = tab => calls.Add("first " + tab);
			_DAX_UGEvents_OnTabSelectedEventHandler second = tab => calls.Add("second " + tab);
			events.OnTabSelected += first;
			events.OnTabSelected += second;
			events.OnHint += (col, row) => calls.Add("hint");

			events.OnTabSelected -= first;
			// Only the first handler's sink, cookie 1, is gone.
			Assert.Equal(new[] { 2, 3 }, grid.Point.Sinks.Keys.OrderBy(k => k));
			// A handler that was never added matches nothing.
			events.OnTabSelected -= first;
			events.OnVScrollHint -= row => { };
			Assert.Equal(2, grid.Point.Sinks.Count);

			grid.Point.Raise(sink => sink.OnTabSelected(5));
			grid.Point.Raise(sink => sink.OnHint(1, 1));
			Assert.Equal(new[] { "second 5", "hint" }, calls);
		}

		[Fact]
		public void DisposeUnadvisesEverySink() {
			Grid grid = new Grid();
			_DAX_UGEvents_Event events = ProviderFor(grid);
			events.OnSetup += () => { };
			events.OnKeyDown += (key, processed) => { };
			((IDisposable)events).Dispose();
			// ConnectionPoint is not a COM object, so ReleaseComObject throws and Finalize
			// swallows the exception; the sinks were already unadvised by then.
			Assert.Empty(grid.Point.Sinks);
		}

		[Fact]
		public void ASourceWithoutConnectionPointsIsRefused() {
			// A plain object has no connection points, so building the provider throws
			// InvalidCastException.
			Assert.Throws<InvalidCastException>(() => ProviderFor(new object()));
		}
	}
}
