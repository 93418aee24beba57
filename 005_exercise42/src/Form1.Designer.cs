using System;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace exercise4_2 {
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public class Form1 : global::System.Windows.Forms.Form {
        public Form1() {
            this.IntArray = new int[101, 101];
            this.Stopper = new System.Diagnostics.Stopwatch();
            this.InitializeComponent();
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void Dispose(bool disposing) {
            try {
                if (disposing && components != null) {
                    components.Dispose();
                }
            } finally {
                base.Dispose(disposing);
            }
        }

        private global::System.ComponentModel.IContainer components;

        private void Button1_Click(object sender, EventArgs e) {
            this.Label1.Text = "";
            int Ns;
            try {
                Ns = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(this.TextBox1.Text);
            } catch (Exception ex) when (ex is InvalidCastException || ex is OverflowException) {
                global::System.Windows.Forms.MessageBox.Show("N must be a whole number!", "Message");
                return;
            }

            if (Ns > this.IntArray.GetUpperBound(0)) {
                global::System.Windows.Forms.MessageBox.Show("N can be at most " + global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this.IntArray.GetUpperBound(0)) + "!", "Message");
                return;
            }

            this.Stopper.Reset();
            this.Stopper.Start();
            for (int i = 1; i <= Ns; i++) {
                for (int j = 1; j <= Ns; j++) {
                    this.IntArray[i, j] = 0;
                }
            }

            for (int i = 1; i <= Ns; i++)
                this.IntArray[i, i] = 1;
            this.Stopper.Stop();

            string TextToDisplay = "";
            for (int i = 1; i <= Ns; i++) {
                for (int j = 1; j <= Ns; j++) {
                    TextToDisplay += global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this.IntArray[i, j]) + " ";
                }

                TextToDisplay += global::Microsoft.VisualBasic.Constants.vbCrLf;
            }

            this.Label1.Text = TextToDisplay;
            global::System.Windows.Forms.MessageBox.Show(global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(this.Stopper.ElapsedTicks), "Elapsed ticks");
        }

        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent() {
            this.Button1 = new global::System.Windows.Forms.Button();
            this.Label1 = new global::System.Windows.Forms.Label();
            this.TextBox1 = new global::System.Windows.Forms.TextBox();
            this.Label2 = new global::System.Windows.Forms.Label();
            this.SuspendLayout();
            // 
            // Button1
            // 
            this.Button1.Location = new global::System.Drawing.Point(35, 60);
            this.Button1.Name = "Button1";
            this.Button1.Size = new global::System.Drawing.Size(75, 23);
            this.Button1.TabIndex = 2;
            this.Button1.Text = "Fill";
            this.Button1.UseVisualStyleBackColor = true;
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Font = new global::System.Drawing.Font("Courier New", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, (byte)(238));
            this.Label1.Location = new global::System.Drawing.Point(32, 108);
            this.Label1.Name = "Label1";
            this.Label1.Size = new global::System.Drawing.Size(0, 14);
            this.Label1.TabIndex = 1;
            // 
            // TextBox1
            // 
            this.TextBox1.Location = new global::System.Drawing.Point(67, 24);
            this.TextBox1.Name = "TextBox1";
            this.TextBox1.Size = new global::System.Drawing.Size(100, 20);
            this.TextBox1.TabIndex = 0;
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.Location = new global::System.Drawing.Point(33, 26);
            this.Label2.Name = "Label2";
            this.Label2.Size = new global::System.Drawing.Size(24, 13);
            this.Label2.TabIndex = 3;
            this.Label2.Text = "N =";
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new global::System.Drawing.SizeF(6.0F, 13.0F);
            this.AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new global::System.Drawing.Size(437, 439);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.TextBox1);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.Button1);
            this.Name = "Form1";
            this.Text = "Exercise4_2";
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        private Button _Button1;

        internal virtual Button Button1 {
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            get {
                return this._Button1;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                EventHandler value1;
                value1 = this.Button1_Click;
                if (this._Button1 != null) {
                    this._Button1.Click -= value1;
                }

                this._Button1 = value;
                if (this._Button1 != null) {
                    this._Button1.Click += value1;
                }
            }
        }

        private Label _Label1;

        internal virtual Label Label1 {
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            get {
                return this._Label1;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._Label1 = value;
            }
        }

        private TextBox _TextBox1;

        internal virtual TextBox TextBox1 {
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            get {
                return this._TextBox1;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._TextBox1 = value;
            }
        }

        private Label _Label2;

        internal virtual Label Label2 {
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            get {
                return this._Label2;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._Label2 = value;
            }
        }

        private int[,] IntArray;
        private System.Diagnostics.Stopwatch Stopper;
    }
}
