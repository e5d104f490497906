// Drives Form1 through its own controls on the stand-in card, as a user would.
using System;
using System.Linq;
using System.Windows.Forms;
using PCI1240;
using Xunit;

namespace CompTable.Tests
{
	/// <summary>
	/// xUnit builds a new instance for each test, so each test gets a fresh Form1 and a fresh
	/// MessageBoxes catcher, and Dispose tears both down again.
	/// </summary>
	public class Form1Tests : IDisposable
	{
		private readonly MessageBoxes boxes = new MessageBoxes();
		private readonly Form1 form = new Form1();

		public Form1Tests()
		{
			// Global.gCurrentBoard is static and outlives the previous test's form, so it is set
			// back to 16 (no board open) before the form is shown.
			Global.gCurrentBoard = 16;
			form.Show();
		}

		public void Dispose()
		{
			form.Dispose();
			boxes.Dispose();
		}

		/// <summary>
		/// Controls.Find searches nested children too, and Single throws unless exactly one control
		/// has the name, so a renamed or duplicated control fails at lookup.
		/// </summary>
		private static T Find<T>(Form owner, string name) where T : Control
		{
			return (T)owner.Controls.Find(name, true).Single();
		}

		private T Find<T>(string name) where T : Control
		{
			return Find<T>(form, name);
		}

		private void Click(string button)
		{
			Find<Button>(button).PerformClick();
		}

		// A box's number; 0 while it is still empty, before the first tick.
		private int Number(string box)
		{
			int value;
			// TryParse leaves value at 0 when the text is empty or not a number, which is how an
			// untouched box reads as 0.
			int.TryParse(Find<TextBox>(box).Text, out value);
			return value;
		}

		private int Counter { get { return Number("textBox_XPosi"); } }
		private int CmpP { get { return Number("txbCompValue"); } }
		private int CmpN { get { return Number("txbCompValueN"); } }

		private void OpenBoard0()
		{
			Find<ComboBox>("comb_SelectBoard").SelectedIndex = 0;
			Click("btn_OpenBoard");
		}

		// The compare value is a table point (1000 + 200 k) just ahead of the counter.
		private static void AssertJustAhead(int compare, int counter)
		{
			// For example, compare 1400 and counter 1300 pass: (1400 - 1000) % 200 is 0 and the
			// gap of 100 lies in 1..250; compare 1300 would fail the first check.
			Assert.Equal(0, (compare - 1000) % 200);
			Assert.InRange(compare - counter, 1, 250);
		}

		[Fact]
		public void OpenBoard_ShowsTheSpeedsReadBackAndEnablesTheTable()
		{
			OpenBoard0();
			Assert.Equal(new[] { "Open Board 0 Successfully" }, boxes.Texts);
			Assert.Equal("1000", Find<TextBox>("textBox_XSV").Text);
			Assert.Equal("6000", Find<TextBox>("textBox_XDV").Text);
			Assert.True(new[] { "btn_CompInit", "btn_SpeedTable_Init", "btn_Run", "btn_RstCnt", "btn_Stop", "btn_CloseBoard" }
				.All(b => Find<Button>(b).Enabled));
			Assert.False(Find<Button>("btn_Exit").Enabled);
		}

		[Fact]
		public void OpenBoard_WithNone_ShowsTheBoardNumberError()
		{
			// Index 16 is the entry for no board; opening it must show error code 1 and leave the
			// form in its closed state.
			Find<ComboBox>("comb_SelectBoard").SelectedIndex = 16;
			Click("btn_OpenBoard");
			Assert.Equal(new[] { "Error code 1: Board number not valid" }, boxes.Texts);
			Assert.True(Find<Button>("btn_OpenBoard").Enabled);
			Assert.False(Find<Button>("btn_CloseBoard").Enabled);
		}

		[Fact]
		public void CloseBoard_ThenExit_ClosesTheCardOnce()
		{
			OpenBoard0();
			Click("btn_CompInit");
			Click("btn_CloseBoard");
			uint value = 0;
			// Return code 2 is "Board not opened", which proves the close reached the card.
			Assert.Equal(2, P1240.P1240MotRdReg(0, 1, 257, ref value));
			Assert.True(Find<Button>("btn_OpenBoard").Enabled && Find<Button>("btn_Exit").Enabled);
			Assert.False(Find<Button>("btn_Run").Enabled || Find<Button>("btn_CloseBoard").Enabled);
			Assert.Equal(16, Find<ComboBox>("comb_SelectBoard").SelectedIndex);
			Click("btn_Exit");
			Assert.True(form.IsDisposed);
			// Exit after Close Board must not close the card a second time, so the close message
			// appears exactly once.
			Assert.Equal(1, boxes.Texts.Count(t => t == "Close Board 0 Successfully"));
		}

		[Fact]
		public void ClosingTheWindow_ClosesTheOpenCard()
		{
			OpenBoard0();
			form.Close();
			Assert.Equal(new[] { "Open Board 0 Successfully", "Close Board 0 Successfully" }, boxes.Texts);
			Assert.Equal(16, Global.gCurrentBoard);
		}

		[Fact]
		public void CompareTable_StepsCmpPlusAheadOfTheCounter()
		{
			OpenBoard0();
			Click("btn_CompInit");
			// The first table point, 1000, must be shown before the axis starts, or the later
			// checks would race the first tick.
			Assert.True(MessageBoxes.WaitFor(() => CmpP == 1000));
			Click("btn_Run");
			Assert.True(MessageBoxes.WaitFor(() => Counter > 1500));
			AssertJustAhead(CmpP, Counter);
			Assert.True(MessageBoxes.WaitFor(() => Counter > 3000));
			AssertJustAhead(CmpP, Counter);
		}

		[Fact]
		public void SpeedTable_StepsCmpMinus_AndAlternatesTheSpeed()
		{
			OpenBoard0();
			Click("btn_SpeedTable_Init");
			Click("btn_Run");
			Assert.True(MessageBoxes.WaitFor(() => Counter > 1200));
			AssertJustAhead(CmpN, Counter);
			var watch = System.Diagnostics.Stopwatch.StartNew();
			int from = Counter;
			MessageBoxes.Pump(2000);
			int to = Counter;
			// 200 pulses at 5000 pps, then 200 at 6000: about 5455 pps on the whole.
			Assert.InRange((to - from) * 1000.0 / watch.ElapsedMilliseconds, 5150, 5750);
			AssertJustAhead(CmpN, Counter);
		}

		[Fact]
		public void Stop_HoldsTheCounterAndTheCompareValue()
		{
			OpenBoard0();
			Click("btn_CompInit");
			Click("btn_Run");
			Assert.True(MessageBoxes.WaitFor(() => Counter > 1500));
			Click("btn_Stop");
			MessageBoxes.Pump(200);
			int counter = Counter, compare = CmpP;
			MessageBoxes.Pump(400);
			Assert.Equal(counter, Counter);
			Assert.Equal(compare, CmpP);
		}

		[Fact]
		public void ResetCounter_StartsTheNextCycleFromZero()
		{
			OpenBoard0();
			Click("btn_CompInit");
			Click("btn_Run");
			Assert.True(MessageBoxes.WaitFor(() => Counter > 2000));
			Click("btn_Stop");
			Click("btn_RstCnt");
			// A short 300 ms limit, because after a stop the reset should show on the next tick or
			// two.
			Assert.True(MessageBoxes.WaitFor(() => Counter == 0, 300));
			Click("btn_CompInit");
			Click("btn_Run");
			Assert.True(MessageBoxes.WaitFor(() => Counter > 1100));
			AssertJustAhead(CmpP, Counter);
		}

		[Fact]
		public void ServoOn_SetsAndClearsOut6OfTheCheckedAxis()
		{
			OpenBoard0();
			uint outputs = 0;
			foreach (int level in new[] { 0, 1 })
			{
				// CloseBoxes clears OnDialog once it has handled one modal dialog, so a new
				// handler is set on each pass.
				boxes.OnDialog = dialog =>
				{
					Find<CheckBox>(dialog, "checkBox_XAxis").Checked = true;
					Find<ComboBox>(dialog, "comb_XAxis").SelectedIndex = level;
					Find<Button>(dialog, "btn_OK").PerformClick();
				};
				Click("btn_ServoOn");
				// Register 534 holds the output bits; bit 2 (value 4) is OUT6. Level index 0 must
				// leave it set and index 1 must clear it.
				P1240.P1240MotRdReg(0, 1, 534, ref outputs);
				Assert.Equal(level == 0 ? 4u : 0u, outputs & 4);
			}
		}
	}
}
