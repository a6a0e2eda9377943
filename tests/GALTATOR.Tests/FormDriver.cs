using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Threading;
using System.Windows.Forms;

[assembly: Xunit.CollectionBehavior(DisableTestParallelization = true)]

namespace GALTATOR.Tests
{
	/// <summary>
	/// Runs GALTATOR's main window as the program does, against the card stand-in, finds its
	/// controls by name, and closes and keeps the text of every message box it shows.
	/// </summary>
	public static class FormDriver
	{
		public static readonly List<string> Messages = new List<string>();
		private static System.Windows.Forms.Timer closer;
		private static string tracePath;
		private static MainForm lastForm;

		[DllImport("adt8960.dll")]
		private static extern int adt8960_get_out(int cardno, int number);
		[DllImport("adt8960.dll")]
		private static extern int adt8960_get_status(int cardno, int axis, out int value);

		/// <summary>
		/// A new MainForm, loaded and shown, with a fresh trace file and the given inputs active; the
		/// one opened before it is closed, so that its timers no longer poll the card.
		/// </summary>
		public static MainForm OpenForm(int cards = 1, string inputs = "")
		{
			string inputsPath = Path.GetTempFileName();
			File.WriteAllText(inputsPath, inputs);
			tracePath = Path.GetTempFileName();
			Environment.SetEnvironmentVariable("ADT8960_CARDS", cards.ToString());
			Environment.SetEnvironmentVariable("ADT8960_INPUTS", inputsPath);
			Environment.SetEnvironmentVariable("ADT8960_TRACE", tracePath);
			Messages.Clear();
			if(closer != null)
				closer.Dispose();
			closer = new System.Windows.Forms.Timer { Interval = 50 };
			closer.Tick += CloseMessageBoxes;
			closer.Start();
			if(lastForm != null)
				lastForm.Dispose();
			lastForm = new MainForm();
			lastForm.Show();
			Application.DoEvents();
			return lastForm;
		}

		private static void CloseMessageBoxes(object sender, EventArgs e)
		{
			foreach(Form box in Application.OpenForms.Cast<Form>().ToList())
			{
				FieldInfo text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance);
				if(text != null)
				{
					Messages.Add((string)text.GetValue(box));
					box.Close();
				}
			}
		}

		public static T Find<T>(this Form form, string name) where T : Control
		{
			return (T)form.Controls.Find(name, true).Single();
		}

		public static string Read(this Form form, string name)
		{
			return form.Find<Control>(name).Text;
		}

		public static void Set(this Form form, string name, string text)
		{
			form.Find<Control>(name).Text = text;
		}

		/// <summary>Ticks the boxes prefix+X..C whose letter is in axes and clears the others.</summary>
		public static void Tick(this Form form, string prefix, string axes)
		{
			foreach(char axis in "XYZABC")
				form.Find<CheckBox>(prefix + axis).Checked = axes.IndexOf(axis) >= 0;
		}

		/// <summary>Brings the button's tab page to the front, as a user must, and clicks it.</summary>
		public static void Press(this Form form, string name)
		{
			Button button = form.Find<Button>(name);
			Control page = button.Parent;
			while(!(page is TabPage))
				page = page.Parent;
			((TabControl)page.Parent).SelectedTab = (TabPage)page;
			button.PerformClick();
		}

		/// <summary>Sets the lines the stand-in reads as active.</summary>
		public static void SetInputs(string inputs)
		{
			File.WriteAllText(Environment.GetEnvironmentVariable("ADT8960_INPUTS"), inputs);
		}

		/// <summary>The card calls made since the form was opened, or since the last ClearTrace.</summary>
		public static string[] Trace()
		{
			return File.ReadAllLines(tracePath);
		}

		/// <summary>The commands sent to the card: the trace less the reads that the timers poll.</summary>
		public static string[] Commands()
		{
			return Trace().Where(line => !line.StartsWith("adt8960_get_") && !line.StartsWith("adt8960_read_")).ToArray();
		}

		public static void ClearTrace()
		{
			File.WriteAllText(tracePath, "");
		}

		/// <summary>Runs the form's messages until the condition holds; false after the given seconds.</summary>
		public static bool WaitFor(Func<bool> condition, double seconds = 5)
		{
			DateTime until = DateTime.Now.AddSeconds(seconds);
			while(!condition())
			{
				if(DateTime.Now > until)
					return false;
				Application.DoEvents();
				Thread.Sleep(10);
			}
			return true;
		}

		public static void Pause(double seconds)
		{
			WaitFor(() => false, seconds);
		}

		/// <summary>
		/// Runs the action once, from the form's message loop, as soon as the condition holds, or
		/// after the given seconds if it never does.
		/// </summary>
		public static void AsSoonAs(Func<bool> condition, Action action, double seconds = 5)
		{
			DateTime until = DateTime.Now.AddSeconds(seconds);
			System.Windows.Forms.Timer timer = new System.Windows.Forms.Timer { Interval = 10 };
			timer.Tick += (s, e) =>
			{
				if(!condition() && DateTime.Now < until)
					return;
				timer.Stop();
				action();
			};
			timer.Start();
		}

		public static bool Idle()
		{
			int moving;
			return Enumerable.Range(1, 6).All(axis => adt8960_get_status(0, axis, out moving) == 0 && moving == 0);
		}

		public static int LogicalPos(int axis)
		{
			int pos;
			adt8960m.adt8960_get_command_pos(0, axis, out pos);
			return pos;
		}

		public static int Output(int n)
		{
			return adt8960_get_out(0, n);
		}
	}
}
