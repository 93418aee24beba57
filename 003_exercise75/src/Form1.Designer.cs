using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace exercise7_5
{
    [DesignerGenerated()]
    public class Form1 : System.Windows.Forms.Form
    {

        // Form overrides dispose to clean up the component list.
        [DebuggerNonUserCode()]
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
        private IContainer components;

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            Label1 = new System.Windows.Forms.Label();
            DateTimePicker1 = new System.Windows.Forms.DateTimePicker();
            Label2 = new System.Windows.Forms.Label();
            SuspendLayout();
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Location = new System.Drawing.Point(26, 78);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(0, 13);
            Label1.TabIndex = 1;
            // 
            // DateTimePicker1
            // 
            DateTimePicker1.Location = new System.Drawing.Point(27, 39);
            DateTimePicker1.Name = "DateTimePicker1";
            DateTimePicker1.Size = new System.Drawing.Size(200, 20);
            DateTimePicker1.TabIndex = 4;
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Location = new System.Drawing.Point(26, 15);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(128, 13);
            Label2.TabIndex = 5;
            Label2.Text = "Choose your date of birth!";
            // 
            // Form1
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            ClientSize = new System.Drawing.Size(284, 136);
            Controls.Add(Label2);
            Controls.Add(DateTimePicker1);
            Controls.Add(Label1);
            Name = "Form1";
            Text = "Exercise7_5";
            ResumeLayout(false);
            PerformLayout();
        }

        [AccessedThroughProperty("DateTimePicker1")]
        private DateTimePicker _DateTimePicker1;

        internal virtual Label Label1 { get; set; }

        internal virtual DateTimePicker DateTimePicker1
        {
            get => _DateTimePicker1;

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventHandler = new System.EventHandler(DateTimePicker1_ValueChanged);
                var dateTimePicker1 = _DateTimePicker1;
                if (dateTimePicker1 != null)
                {
                    dateTimePicker1.ValueChanged -= eventHandler;
                }

                _DateTimePicker1 = value;
                dateTimePicker1 = _DateTimePicker1;
                if (dateTimePicker1 != null)
                {
                    dateTimePicker1.ValueChanged += eventHandler;
                }
            }
        }

        internal virtual Label Label2 { get; set; }

        public Form1()
        {
            InitializeComponent();
        }

        private System.DateTime SelectedDate;
        private System.DateTime BirthDay;

        private void DateTimePicker1_ValueChanged(object sender, System.EventArgs e)
        {
            SelectedDate = DateTimePicker1.Value;
            Label1.Text = "Selected date: " + Conversions.ToString(SelectedDate) + "\r\n";
            BirthDay = DateAndTime.DateAdd("yyyy", 18, SelectedDate);
            Label1.Text += "18. birthday date: " + BirthDay.ToString("yyyy. MMMM dd.");
        }
    }
}
