using Microsoft.VisualBasic.CompilerServices;

namespace soft_upgrader
{
    public partial class ActivationForm : System.Windows.Forms.Form
    {
        // Form overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        // Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(ActivationForm));
            Button1 = new System.Windows.Forms.Button();
            Button1.Click += new System.EventHandler(Button1_Click);
            lockTextBox1 = new System.Windows.Forms.TextBox();
            Label1 = new System.Windows.Forms.Label();
            Label2 = new System.Windows.Forms.Label();
            ComboBox1 = new System.Windows.Forms.ComboBox();
            ComboBox1.SelectedIndexChanged += new System.EventHandler(ComboBox1_SelectedIndexChanged);
            TextBox2 = new System.Windows.Forms.TextBox();
            ComboBox2 = new System.Windows.Forms.ComboBox();
            Label3 = new System.Windows.Forms.Label();
            Label4 = new System.Windows.Forms.Label();
            TextBox1 = new System.Windows.Forms.TextBox();
            Button2 = new System.Windows.Forms.Button();
            Button2.Click += new System.EventHandler(Button2_Click);
            Panel1 = new System.Windows.Forms.Panel();
            Label8 = new System.Windows.Forms.Label();
            Label7 = new System.Windows.Forms.Label();
            Label6 = new System.Windows.Forms.Label();
            Label5 = new System.Windows.Forms.Label();
            Button3 = new System.Windows.Forms.Button();
            Button3.Click += new System.EventHandler(Button3_Click);
            Panel1.SuspendLayout();
            SuspendLayout();
            // 
            // Button1
            // 
            this.Button1.Location = new System.Drawing.Point(315, 312);
            this.Button1.Name = "Button1";
            this.Button1.Size = new System.Drawing.Size(102, 37);
            this.Button1.TabIndex = 0;
            this.Button1.Text = "فعال سازی";
            this.Button1.UseVisualStyleBackColor = true;
            // 
            // lockTextBox1
            // 
            this.lockTextBox1.Enabled = false;
            this.lockTextBox1.Font = new System.Drawing.Font("Tahoma", 18F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0xb2));
            this.lockTextBox1.Location = new System.Drawing.Point(12, 257);
            this.lockTextBox1.MaxLength = 18;
            this.lockTextBox1.Name = "lockTextBox1";
            this.lockTextBox1.Size = new System.Drawing.Size(405, 36);
            this.lockTextBox1.TabIndex = 1;
            // 
            // Label1
            // 
            this.Label1.BackColor = System.Drawing.Color.FromArgb(192, 255, 192);
            this.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label1.Location = new System.Drawing.Point(0, 141);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(509, 40);
            this.Label1.TabIndex = 2;
            this.Label1.Text = "کاربر گرامی: لطفا در قسمت زیر کد فعال سازی خریداری شده برای افزونه خود را وارد نمایید تا در صورت صحت آن , امکان خریداری شده در برنامه فعال شود.";
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.Location = new System.Drawing.Point(420, 269);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(85, 14);
            this.Label2.TabIndex = 3;
            this.Label2.Text = "کد فعال سازی:";
            // 
            // ComboBox1
            // 
            this.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.ComboBox1.FormattingEnabled = true;
            this.ComboBox1.Location = new System.Drawing.Point(296, 197);
            this.ComboBox1.Name = "ComboBox1";
            this.ComboBox1.Size = new System.Drawing.Size(121, 22);
            this.ComboBox1.TabIndex = 4;
            // 
            // TextBox2
            // 
            this.TextBox2.BackColor = System.Drawing.SystemColors.Control;
            this.TextBox2.Location = new System.Drawing.Point(12, 226);
            this.TextBox2.Name = "TextBox2";
            this.TextBox2.ReadOnly = true;
            this.TextBox2.Size = new System.Drawing.Size(405, 22);
            this.TextBox2.TabIndex = 5;
            // 
            // ComboBox2
            // 
            this.ComboBox2.FormattingEnabled = true;
            this.ComboBox2.Location = new System.Drawing.Point(523, 52);
            this.ComboBox2.Name = "ComboBox2";
            this.ComboBox2.Size = new System.Drawing.Size(121, 22);
            this.ComboBox2.TabIndex = 6;
            // 
            // Label3
            // 
            this.Label3.AutoSize = true;
            this.Label3.Location = new System.Drawing.Point(420, 200);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(56, 14);
            this.Label3.TabIndex = 7;
            this.Label3.Text = "کد افزونه:";
            // 
            // Label4
            // 
            this.Label4.AutoSize = true;
            this.Label4.Location = new System.Drawing.Point(420, 229);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(70, 14);
            this.Label4.TabIndex = 8;
            this.Label4.Text = "عنوان افزونه:";
            // 
            // TextBox1
            // 
            this.TextBox1.Location = new System.Drawing.Point(559, 112);
            this.TextBox1.Name = "TextBox1";
            this.TextBox1.Size = new System.Drawing.Size(159, 22);
            this.TextBox1.TabIndex = 9;
            // 
            // Button2
            // 
            this.Button2.Location = new System.Drawing.Point(12, 312);
            this.Button2.Name = "Button2";
            this.Button2.Size = new System.Drawing.Size(147, 36);
            this.Button2.TabIndex = 10;
            this.Button2.Text = "بازگشت قفل به حالت اول";
            this.Button2.UseVisualStyleBackColor = true;
            // 
            // Panel1
            // 
            this.Panel1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
            this.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Panel1.Controls.Add(this.Label8);
            this.Panel1.Controls.Add(this.Label7);
            this.Panel1.Controls.Add(this.Label6);
            this.Panel1.Controls.Add(this.Label5);
            this.Panel1.Location = new System.Drawing.Point(0, 0);
            this.Panel1.Name = "Panel1";
            this.Panel1.Size = new System.Drawing.Size(509, 141);
            this.Panel1.TabIndex = 11;
            // 
            // Label8
            // 
            this.Label8.Location = new System.Drawing.Point(6, 67);
            this.Label8.Name = "Label8";
            this.Label8.Size = new System.Drawing.Size(499, 60);
            this.Label8.TabIndex = 2;
            this.Label8.Text = resources.GetString("Label8.Text");
            // 
            // Label7
            // 
            this.Label7.Location = new System.Drawing.Point(3, 27);
            this.Label7.Name = "Label7";
            this.Label7.Size = new System.Drawing.Size(499, 30);
            this.Label7.TabIndex = 1;
            this.Label7.Text = "1- ثبت کد های اشتباه بیشتر از چند بار موجب سوختن قفل سخت افزاری شما می گردد. در اینصورت بعد از بررسی کارشناسان اورانوس پشتیبانی نرم افزار شما بصورت دایم باطل می گردد";
            // 
            // Label6
            // 
            this.Label6.AutoSize = true;
            this.Label6.Location = new System.Drawing.Point(459, 9);
            this.Label6.Name = "Label6";
            this.Label6.Size = new System.Drawing.Size(46, 14);
            this.Label6.TabIndex = 0;
            this.Label6.Text = "هشدار:";
            // 
            // Label5
            // 
            this.Label5.AutoSize = true;
            this.Label5.Location = new System.Drawing.Point(464, 9);
            this.Label5.Name = "Label5";
            this.Label5.Size = new System.Drawing.Size(46, 14);
            this.Label5.TabIndex = 0;
            this.Label5.Text = "هشدار:";
            // 
            // Button3
            // 
            this.Button3.Location = new System.Drawing.Point(170, 192);
            this.Button3.Name = "Button3";
            this.Button3.Size = new System.Drawing.Size(100, 27);
            this.Button3.TabIndex = 12;
            this.Button3.Text = "آشنایی با افزونه ها";
            this.Button3.UseVisualStyleBackColor = true;
            // 
            // ActivationForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(509, 370);
            this.Controls.Add(this.Button3);
            this.Controls.Add(this.Panel1);
            this.Controls.Add(this.Button2);
            this.Controls.Add(this.TextBox1);
            this.Controls.Add(this.Label4);
            this.Controls.Add(this.Label3);
            this.Controls.Add(this.ComboBox2);
            this.Controls.Add(this.TextBox2);
            this.Controls.Add(this.ComboBox1);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.lockTextBox1);
            this.Controls.Add(this.Button1);
            this.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0xb2));
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "ActivationForm";
            this.RightToLeft = System.Windows.Forms.RightToLeft.Yes;
            this.ShowIcon = false;
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "افزودن امکانات جدید از طریق افزودنه ها";
            this.Panel1.ResumeLayout(false);
            this.Panel1.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
        internal System.Windows.Forms.Button Button1;
        internal System.Windows.Forms.TextBox lockTextBox1;
        internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.Label Label2;
        internal System.Windows.Forms.ComboBox ComboBox1;
        internal System.Windows.Forms.TextBox TextBox2;
        internal System.Windows.Forms.ComboBox ComboBox2;
        internal System.Windows.Forms.Label Label3;
        internal System.Windows.Forms.Label Label4;
        public System.Windows.Forms.TextBox TextBox1;
        internal System.Windows.Forms.Button Button2;
        internal System.Windows.Forms.Panel Panel1;
        internal System.Windows.Forms.Label Label8;
        internal System.Windows.Forms.Label Label7;
        internal System.Windows.Forms.Label Label6;
        internal System.Windows.Forms.Label Label5;
        internal System.Windows.Forms.Button Button3;
    }
}
