using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;

[assembly: Xunit.CollectionBehavior(DisableTestParallelization = true)]

namespace suite.tests
{
	/// <summary>
	/// What a user does around a step: answers the dialogs it opens (message boxes and forms shown with ShowDialog)
	/// and clicks controls. Each answered dialog is kept as "form name: text" (for a message box, its message).
	/// </summary>
	static class Ui
	{
		public static List<string> Answering(Action work, DialogResult answer = DialogResult.OK)
		{
			var seen = new List<string>();
			var t = new Timer { Interval = 40 };
			t.Tick += (s, e) =>
			{
				foreach (var f in Application.OpenForms.Cast<Form>().ToList())
					if (f.Modal && f.Visible)
					{
						var msg = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance);
						seen.Add(f.Name + ": " + (msg != null ? (string)msg.GetValue(f) : f.Text));
						f.DialogResult = answer;
					}
			};
			t.Start();
			try { work(); }
			finally { t.Stop(); t.Dispose(); }
			return seen;
		}

		/// <summary>Raises the named control's Click, as a click on it does.</summary>
		public static void Click(Control form, string name)
		{
			var c = form.Controls.Find(name, true)[0];
			typeof(Control).GetMethod("OnClick", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(c, new object[] { EventArgs.Empty });
		}

		public static T Find<T>(Control form, string name) where T : Control { return (T)form.Controls.Find(name, true)[0]; }
	}
}
