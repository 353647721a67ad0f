/*
 * Drives the activation form as a user would, through the Ui helpers: Find reaches controls by
 * name, Click raises their Click, and Answering records the text of each modal dialog a click
 * opens and closes it with OK. Each test opens its own shown form. Several tests first write
 * settings or delete or move files through the shared master object, so they depend on and change
 * the installed suite's data. Tests run one at a time under the assembly setting in Ui.cs.
 */
using System.IO;
using System.Linq;
using System.Windows.Forms;
using soft_upgrader;
using Xunit;
using static suite.tests.Ui;

namespace suite.tests
{
	/// <summary>The add-on activation program's jobs, from its only form.</summary>
	public class ActivationTests
	{
		/// <summary>
		/// One master object shared by every test, used only to write settings and to build paths
		/// under the suite.
		/// </summary>
		static readonly galretia.master major = new galretia.master();

		static ActivationForm Open()
		{
			// The form is shown, not only constructed, because the first test expects the combo
			// box to be filled once Open returns.
			var f = new ActivationForm();
			f.Show();
			return f;
		}

		[Fact]
		public void Load_lists_the_add_ons_and_choosing_one_shows_its_title_and_opens_the_code_box()
		{
			var f = Open();
			var numbers = Find<ComboBox>(f, "ComboBox1");
			// 71 entries, so index 70 is the last one, which the test expects to show the fallback
			// title.
			Assert.Equal(71, numbers.Items.Count);
			Assert.False(Find<TextBox>(f, "lockTextBox1").Enabled);
			numbers.SelectedIndex = 2;
			Assert.Equal("دفتر تلفن", Find<TextBox>(f, "TextBox2").Text);
			Assert.True(Find<TextBox>(f, "lockTextBox1").Enabled);
			numbers.SelectedIndex = 70;
			Assert.Equal("نامشخص", Find<TextBox>(f, "TextBox2").Text);
			f.Close();
		}

		[Fact]
		public void Activate_asks_for_a_code_then_for_a_whole_one()
		{
			var f = Open();
			Find<ComboBox>(f, "ComboBox1").SelectedIndex = 1;
			// With an add-on chosen and no code typed, one click is expected to open exactly one
			// prompt.
			Assert.Contains("خود را وارد نمایید", Answering(() => Click(f, "Button1")).Single());
			Find<TextBox>(f, "lockTextBox1").Text = "12345";
			Assert.Contains("درست وارد نمایید", Answering(() => Click(f, "Button1")).Single());
			// Neither prompt counts as a failure: the private counter read by ErrorCount stays at
			// 0.
			Assert.Equal(0, ErrorCount(f));
			f.Close();
		}

		[Fact]
		public void A_well_formed_code_meets_the_dongle_check_which_refuses_and_the_fourth_failure_closes_the_form()
		{
			// The year slots that the installed suite keeps in its settings store.
			major.sett_writer2_all(57, "1405", "olampus");
			major.sett_writer2_all(58, "1402", "olampus");
			major.sett_writer2_all(96, "1", "olampus");
			var f = Open();
			Find<ComboBox>(f, "ComboBox1").SelectedIndex = 2;
			// A ten-digit code gets past both prompts and reaches the check that refuses it. That
			// check is expected to open a dialog starting with "sf:" and one more, and then to
			// leave TextBox1 empty and Button1 enabled.
			Find<TextBox>(f, "lockTextBox1").Text = "1234567891";
			var said = Answering(() => Click(f, "Button1"));
			Assert.Contains(said, s => s.StartsWith("sf:"));
			Assert.Contains(said, s => s.Contains("سازگاری ندارد"));
			Assert.Equal("", Find<TextBox>(f, "TextBox1").Text);
			Assert.True(Find<Button>(f, "Button1").Enabled);

			// This click and the two after it are the second, third and fourth refused attempts.
			// Only after the fourth does the form stop being visible.
			Find<TextBox>(f, "lockTextBox1").Text = "1234567890";
			Assert.Contains("سازگار نیست", Answering(() => Click(f, "Button1")).Single());
			Answering(() => Click(f, "Button1"));
			Assert.True(f.Visible);
			said = Answering(() => Click(f, "Button1"));
			Assert.Contains(said, s => s.Contains("بیش از 3 بار"));
			Assert.False(f.Visible);
		}

		[Fact]
		public void Reset_lock_says_when_there_is_no_saved_lock_data_and_otherwise_the_dongle_refuses()
		{
			// With the saved lock file removed, Button2 is expected to report that the data is
			// missing.
			File.Delete(major.pathh(@"\data\base\display_list.dll"));
			var f = Open();
			Assert.Contains(Answering(() => Click(f, "Button2")), s => s.Contains("در دسترس نیست"));
			// Saves a 120-character value under the same file name, so the next click gets past
			// the missing-data message and reaches the refusal.
			major.form_stt_saver("main", "monasebat", new string('7', 120), "display_list.dll");
			var said = Answering(() => Click(f, "Button2"));
			Assert.Contains(said, s => s.StartsWith("sf:"));
			Assert.Contains(said, s => s.Contains("قادر به ریست قفل نیستم"));
			f.Close();
		}

		[Fact]
		public void Help_opens_the_kit_list_page_and_says_when_it_is_missing()
		{
			var page = major.pathh(@"\data\help\kit_list\kit_list.htm");
			var f = Open();
			var said = Answering(() => Click(f, "Button3"));
			Assert.DoesNotContain(said, s => s.Contains("موجود نیست"));
			// Moving the help page aside makes it missing. The finally block moves it back even if
			// the assert throws, so later tests and runs still find it.
			File.Move(page, page + ".bak");
			try { Assert.Contains("موجود نیست", Answering(() => Click(f, "Button3")).Single()); }
			finally { File.Move(page + ".bak", page); }
			f.Close();
		}

		static int ErrorCount(ActivationForm f)
		{
			// Reflection on the private errorCount field. This throws if the field is renamed or
			// made static.
			return (int)typeof(ActivationForm).GetField("errorCount", System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance).GetValue(f);
		}
	}
}
