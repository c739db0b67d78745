using System;
using System.Diagnostics;
using System.Threading;
using System.Windows.Forms;
using Xunit;

// Windows and their timers belong to one UI thread, so these tests run one at a time.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace ObdaVia.Tests {
	static class WinForms {
		/// <summary>
		/// Pumps window messages, timers included, until done() holds; fails after ten seconds.
		/// </summary>
		public static void RunUntil(Func<bool> done) {
			Stopwatch clock = Stopwatch.StartNew();
			while (!done()) {
				Assert.True(clock.ElapsedMilliseconds < 10000, "timed out");
				Application.DoEvents();
				Thread.Sleep(1);
			}
		}
	}
}
