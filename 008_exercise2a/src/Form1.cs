/*
 * Fills a two-dimensional integer array with one element per Read click, taking each value from
 * the text box and echoing it into a label laid out in rows. Form1_Load must run first to set the
 * cursors and clear the label.
 */
using System;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;


namespace exercise2a
{
    public partial class Form1
    {
        const int NumberOfColumns = 3, NumberOfRows = 2, NumberOfElements = NumberOfColumns * NumberOfRows;

        int[,] IntArray;
        byte I, J, Count;

        private void Button1_Click(object sender, EventArgs e)
        {
            // Count rises before the check, so the sixth valid press still stores and a seventh
            // reports the array full.
            Count += 1;

            if (Count <= NumberOfElements)
            {
                try
                {
                    IntArray[I, J] = Conversions.ToInteger(TextBox1.Text);
                }
                catch (Exception ex) when (ex is InvalidCastException || ex is OverflowException)
                {
                    // Not a whole number: the press takes no element.
                    Count -= 1;
                    MessageBox.Show("Enter a whole number!", "Message");
                    return;
                }
                Label1.Text = Label1.Text + Conversions.ToString(IntArray[I, J]) + " ";
                J += 1;
                TextBox1.Focus();
                TextBox1.SelectAll();

                // After the third column J becomes 4, so the fourth value lands at [2,1] on a new
                // label line.
                if (J > NumberOfColumns)
                {
                    I += 1;
                    J = 1;
                    Label1.Text = Label1.Text + "\r\n";
                }
            }
            else
            {
                MessageBox.Show("The array is full!", "Message");
            }
        }


        private void Form1_Load(object sender, EventArgs e)
        {
            Count = 0;
            // Cursors start at 1, so only rows 1–2 and columns 1–3 of IntArray are written.
            I = 1;
            J = 1;
            Label1.Text = "";
        }
    }
}
