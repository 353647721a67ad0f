/*
 * A Windows Forms dialog lets the user pick a number from 0 to 70, shows the title stored for it,
 * and takes a numeric code that is checked and applied through methods on major and txs. Load
 * fills two combo boxes in step, so one index names both a number and its title. Button1 checks
 * the code in stages and counts failures in errorCount, closing the form once more than three have
 * occurred. Button2 asks for confirmation and then resets the lock data, and Button3 opens a local
 * help page. Button1 and Button2 both first end any process named by the argument they pass to
 * briderex_killer2.
 */
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Windows.Forms;
using System.IO;
using static public_objects;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace soft_upgrader
{
    public partial class ActivationForm
    {
        public ActivationForm()
        {
            Load += ActivationForm_Load;
            // Both fields are set per instance, so each newly created form starts with zero failed
            // attempts.
            incompatibleCodeMessage = "کد شما با این سطح سازگار نیست";
            errorCount = 0;

            // This call is required by the Windows Form Designer.
            InitializeComponent();
        }

        private string incompatibleCodeMessage;
        /// <summary>
        /// Raised on every failed check in Button1_Click. The fourth failure (count 4 &gt; 3)
        /// closes the form.
        /// </summary>
        private int errorCount;

        private void ActivationForm_Load(object sender, EventArgs e)
        {
            try
            {

                // The bound is inclusive, giving 71 entries. Item i of ComboBox1 and item i of
                // ComboBox2 share an index, and ComboBox1_SelectedIndexChanged depends on that.
                // The key is "kit_code_" plus the index, for example "kit_code_5".
                for (int i = 0; i <= 70; i++)
                {
                    ComboBox1.Items.Add(i.ToString());
                    string a = major.form_stt_reader("main", "kit_code_" + i.ToString(), "نامشخص", "code_info.mp3");

                    ComboBox2.Items.Add(a);
                }

            }
            catch (Exception ex)
            {
                // If a read throws at index i, ComboBox1 already holds i+1 items but ComboBox2
                // holds only i. Selecting the last number then makes the index copy throw, and
                // that error is reported by its catch.
                major.msg(ex.Message);
            }
        }

        private void ComboBox1_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            try
            {
                ComboBox2.SelectedIndex = ComboBox1.SelectedIndex;
                TextBox2.Text = ComboBox2.Text;
            }
            catch (Exception ex)
            {
                major.msg(ex.Message);
            }

            // This runs even if the copy above failed. The code box is enabled only while a number
            // is selected; -1 means none is.
            if (ComboBox1.SelectedIndex > -1)
                lockTextBox1.Enabled = true;
            else
            {
                lockTextBox1.Enabled = false;
            }
        }

        private void Button1_Click(object sender, EventArgs e)
        {
            briderex_killer2("briderex_pro");

            try
            {
                // Val reads leading digits and stops at the first character that is not numeric.
                // Empty or non-numeric text gives 0, and "12ab" gives 12.
                if (Conversion.Val(lockTextBox1.Text) == 0d)
                {
                    Interaction.MsgBox("کاربر گرامی لطفا کد فعال سازی خود را وارد نمایید", MsgBoxStyle.Information, "");
                    return;
                }

                // The length is counted on the parsed number, not the raw text. "0001234567890"
                // becomes 1234567890, which has 10 digits and passes.
                if (Conversion.Val(lockTextBox1.Text).ToString().Length < 10)
                {
                    Interaction.MsgBox("کاربر گرامی لطفا کد فعال سازی خود را درست وارد نمایید", MsgBoxStyle.Information, "");
                    return;
                }


                // act_id comes from the normalised number and the selected index. It feeds both
                // fghytyg and pro_yr_vds.
                string act_id = major.pro_yr_me(Conversions.ToString(Conversion.Val(lockTextBox1.Text)), ComboBox1.SelectedIndex);

                // After Close, the incompatible-code message is still shown before the method
                // returns.
                if (!major.fghytyg(act_id))
                {
                    errorCount = checked(errorCount + 1);
                    if (errorCount > 3)
                    {
                        Interaction.MsgBox("تعداد دفعات تلاش شما بیش از 3 بار است. بایداین قسمت را مجددا اجرا کنید", MsgBoxStyle.Information, "");
                        Close();
                    }
                    Interaction.MsgBox(incompatibleCodeMessage, MsgBoxStyle.Exclamation, "");
                    return;
                }

                // An empty act_id is only caught after fghytyg has accepted it. The input box is
                // cleared so the user can type again.
                if (string.IsNullOrEmpty(act_id))
                {
                    lockTextBox1.Text = "";
                    Interaction.MsgBox("کاربر گرامی: شماره وارد شده مجاز نیست.لطفا مجدادا تلاش کنید", MsgBoxStyle.Information, "");
                    errorCount = checked(errorCount + 1);
                    if (errorCount > 3)
                    {
                        Interaction.MsgBox("تعداد دفعات تلاش شما بیش از 3 بار است. بایداین قسمت را مجددا اجرا کنید", MsgBoxStyle.Information, "");
                        Close();
                    }
                    return;
                }
                // State 0 puts Button1 into progress. State 1 restores it on the success path and
                // at the end of the method.
                major.show_hide_object_progress(0, Button1, "صبور باشید...");
                string prde = major.pro_yr_vds(act_id, ComboBox1.SelectedIndex);

                string fnm = "";

                // The comparison is numeric, so "7" and "07" match. The result of pro_yr_vds must
                // equal the selected number.
                if (Conversion.Val(prde) == Conversion.Val(ComboBox1.Text))
                {
                    // The value equals a selected number from 0 to 70 here, so the checked cast
                    // cannot overflow.
                    int kitCode = checked((int)Math.Round(Conversion.Val(prde)));
                    // Both arguments are passed by ref. On true, fnm is shown in TextBox1, which
                    // is public, and Button1 is disabled so this form cannot apply a code again.
                    if (txs.hle_sde(ref kitCode, ref fnm))
                    {
                        TextBox1.Text = fnm;

                        Interaction.MsgBox("کد وارد شده شما با موفقیت فعال شد. اکنون می توانید از آن استفاده کنید", MsgBoxStyle.Information, "");
                        major.show_hide_object_progress(1, Button1, "صبور باشید...");
                        Button1.Enabled = false;
                        return;
                    }
                }
                else
                {
                    Interaction.MsgBox("کد وارد شده با کد انتخاب شده سازگاری ندارد", MsgBoxStyle.Information, "");
                    errorCount = checked(errorCount + 1);
                    if (errorCount > 3)
                    {
                        Interaction.MsgBox("تعداد دفعات تلاش شما بیش از 3 بار است. بایداین قسمت را مجددا اجرا کنید", MsgBoxStyle.Information, "");
                        Close();
                    }
                }
            }
            catch (Exception ex)
            {
                // The exception's full text, including its stack trace, is shown rather than only
                // its message.
                Interaction.MsgBox(Conversions.ToString(ex + "بروز خطای ناخواسته "), MsgBoxStyle.Information, "");
                return;
            }

            major.show_hide_object_progress(1, Button1, "صبور باشید...");
        }

        private void Button2_Click(object sender, EventArgs e)
        {
            briderex_killer2("briderex_pro");

            // Any answer other than OK leaves the lock data untouched.
            if (!(Interaction.MsgBox("کاربر گرامی: کلیه کد های قبلی فعال شده شما از بین خواهد رفت" + '\r' + '\n' + "همچنین امکانات برنامه به حالت اولیه بر می گردد." + '\r' + '\n' + "آیا ادامه می دهید؟", MsgBoxStyle.OkCancel, "") == MsgBoxResult.Ok))
            {
                return;
            }
            try
            {
                string monasebat = major.form_stt_reader("main", "monasebat", "", "display_list.dll");

                // A stored value shorter than 100 characters is treated as missing lock data, and
                // nothing is reset.
                if (monasebat.Length < 100)
                {
                    Interaction.MsgBox("کاربر گرامی: اطلاعات قبلی قفل شما در دسترس نیست", MsgBoxStyle.Information, "");
                    return;
                }
                major.show_hide_object_progress(0, Button2, "صبور باشید...");

                string resetCommand = "Reset_lock_hdd";
                string lockId = "lock_id_422514";
                if (txs.hle_ukhjkjk(ref resetCommand, ref lockId))
                    Interaction.MsgBox("اطلاعات قفل به حالت اول برگشت", MsgBoxStyle.Information, "");
                else
                {
                    Interaction.MsgBox("قادر به ریست قفل نیستم", MsgBoxStyle.Information, "");
                }
            }
            catch (Exception ex)
            {
                Interaction.MsgBox(Conversions.ToString(ex.Message), MsgBoxStyle.Information, "");
            }
            major.show_hide_object_progress(1, Button2, "صبور باشید...");
        }

        /// <summary>
        /// The name is compared exactly, with no ".exe". The try wraps the whole loop, so the first
        /// Kill that throws silently ends it. The method always returns an empty string.
        /// </summary>
        public string briderex_killer2(string f)
        {
            Process[] processes = Process.GetProcesses();
            try
            {
                foreach (Process _process in processes)
                {
                    if (_process.ProcessName == f)
                        _process.Kill();
                }
            }
            catch (Exception)
            {
            }
            return "";
        }

        private void Button3_Click(object sender, EventArgs e)
        {
            try
            {

                // The existence check avoids an exception from Process.Start on a missing file.
                // Process.Start hands the page to the system to open.
                if (File.Exists(major.pathh(@"\data\help\kit_list\kit_list.htm")))
                    Process.Start(major.pathh(@"\data\help\kit_list\kit_list.htm"));
                else
                {
                    Interaction.MsgBox("کاربر گرامی: فایل مورد نظر موجود نیست", MsgBoxStyle.Information, "");
                }
            }
            catch (Exception ex)
            {
                major.msg(ex.Message);
            }
        }
    }
}
