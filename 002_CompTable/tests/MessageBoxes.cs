// Test helper: closes each message box as it opens and keeps its text, hands any other modal
// dialog to the test, and waits for the form's timer by pumping its messages.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;

namespace CompTable.Tests
{
	public sealed class MessageBoxes : IDisposable
	{
		public readonly List<string> Texts = new List<string>();
		public Action<Form> OnDialog;
		private readonly Timer closer = new Timer { Interval = 20 };

		public MessageBoxes()
		{
			closer.Tick += CloseBoxes;
			closer.Start();
		}

		private void CloseBoxes(object sender, EventArgs e)
		{
			foreach (Form box in Application.OpenForms.Cast<Form>().ToList())
			{
				FieldInfo text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance);
				if (text != null && box.Visible)
				{
					Texts.Add((string)text.GetValue(box));
					box.Close();
				}
				else if (box.Modal && OnDialog != null)
				{
					Action<Form> handle = OnDialog;
					OnDialog = null;
					handle(box);
				}
			}
		}

		// Pumps the thread's messages until the condition holds or the time is up; returns the condition.
		public static bool WaitFor(Func<bool> condition, int milliseconds = 5000)
		{
			var watch = System.Diagnostics.Stopwatch.StartNew();
			do
			{
				Application.DoEvents();
				if (condition()) return true;
				System.Threading.Thread.Sleep(10);
			} while (watch.ElapsedMilliseconds < milliseconds);
			return condition();
		}

		public static void Pump(int milliseconds)
		{
			WaitFor(() => false, milliseconds);
		}

		public void Dispose()
		{
			closer.Dispose();
		}
	}
}
