/*
 * Drives four exercise forms through their named controls and checks what each shows in Label1 and
 * in the captions of any message boxes. Shown makes a form visible and pumps pending messages
 * before a test touches it. CloseMessageBoxDuring wraps a button click so that a modal box raised
 * inside the click is closed, and its caption is returned.
 */
using System;
using System.Globalization;
using System.Threading;
using System.Windows.Forms;
using Xunit;

namespace CSharpTests
{
    // Each form is made as My.MyProject.Forms makes it (new Form1()), shown, and used through its own controls.
    public class FormTests
    {
        static T Shown<T>(T form) where T : Form
        {
            form.Show();
            // This lets queued window messages run, so the form is fully shown before its controls
            // are driven.
            Application.DoEvents();
            return form;
        }

        // Runs the action while a timer closes the first modal box it opens; returns that box's caption.
        static string CloseMessageBoxDuring(Action action)
        {
            string caption = null;
            // A Windows Forms timer ticks on the UI thread, and a modal box runs its own message
            // loop, so the ticks keep firing while the action is blocked inside that box.
            using (var timer = new System.Windows.Forms.Timer { Interval = 100 })
            {
                timer.Tick += (sender, e) =>
                {
                    foreach (Form open in Application.OpenForms)
                        if (open.Modal)
                        {
                            // Stopping the timer first means only one box per call is closed and
                            // reported.
                            timer.Stop();
                            caption = open.Text;
                            open.Close();
                            return;
                        }
                };
                timer.Start();
                // If the action opens no modal form, the caption stays null, and the timer is
                // disposed when the using block ends.
                action();
            }
            return caption;
        }

        [Fact]
        public void Exercise7aSolutionsListsTheOneFittingAssignment()
        {
            using (var form = Shown(new exercise7a.Form1()))
            {
                ((Button)form.Controls["Button1"]).PerformClick();
                // Each entry ends with a space, and the line ends with CRLF.
                Assert.Equal("Anne: False Bob: True Charlie: False \r\n", form.Controls["Label1"].Text);
            }
        }

        [Fact]
        public void Exercise7_5ShowsTheDateOfBirthAndTheEighteenthBirthdayEvenFrom29February()
        {
            var culture = Thread.CurrentThread.CurrentCulture;
            // Forcing en-US fixes the M/d/yyyy date text expected below, and the finally block
            // restores the caller's culture.
            Thread.CurrentThread.CurrentCulture = new CultureInfo("en-US");
            try
            {
                using (var form = Shown(new exercise7_5.Form1()))
                {
                    ((DateTimePicker)form.Controls["DateTimePicker1"]).Value = new DateTime(2000, 2, 29);
                    // The expected eighteenth birthday is 28 February, because 2018 has no 29
                    // February.
                    Assert.Equal("Selected date: 2/29/2000\r\n18. birthday date: 2018. February 28.", form.Controls["Label1"].Text);
                }
            }
            finally
            {
                Thread.CurrentThread.CurrentCulture = culture;
            }
        }

        [Fact]
        public void Exercise4_2FillShowsTheIdentityMatrixThenTheElapsedTicksAndRefusesAnNItCannotFill()
        {
            using (var form = Shown(new exercise4_2.Form1()))
            {
                var fill = (Button)form.Controls["Button1"];
                form.Controls["TextBox1"].Text = "3";
                var caption = CloseMessageBoxDuring(fill.PerformClick);
                Assert.Equal("1 0 0 \r\n0 1 0 \r\n0 0 1 \r\n", form.Controls["Label1"].Text);
                Assert.Equal("Elapsed ticks", caption);

                // An empty box and 101 are both refused with a "Message" box, and Label1 is
                // expected empty rather than still showing the earlier matrix.
                foreach (var n in new[] { "", "101" })
                {
                    form.Controls["TextBox1"].Text = n;
                    Assert.Equal("Message", CloseMessageBoxDuring(fill.PerformClick));
                    Assert.Equal("", form.Controls["Label1"].Text);
                }
            }
        }

        [Fact]
        public void Exercise2aReadFillsTwoRowsOfThreeThenReportsTheArrayFullAndAnEmptyBoxTakesNoElement()
        {
            using (var form = Shown(new exercise2a.Form1()))
            {
                var read = (Button)form.Controls["Button1"];
                // A click with an empty box raises a box and adds nothing to Label1.
                Assert.Equal("Message", CloseMessageBoxDuring(read.PerformClick));
                Assert.Equal("", form.Controls["Label1"].Text);

                for (int n = 1; n <= 6; n++)
                {
                    form.Controls["TextBox1"].Text = n.ToString();
                    // A null caption means no modal box appeared, so each of the six values was
                    // accepted.
                    Assert.Null(CloseMessageBoxDuring(read.PerformClick));
                }
                // The values fill the array row by row, three to a row.
                Assert.Equal("1 2 3 \r\n4 5 6 \r\n", form.Controls["Label1"].Text);

                form.Controls["TextBox1"].Text = "7";
                // A seventh value is refused, and Label1 keeps the full array.
                Assert.Equal("Message", CloseMessageBoxDuring(read.PerformClick));
                Assert.Equal("1 2 3 \r\n4 5 6 \r\n", form.Controls["Label1"].Text);
            }
        }
    }
}
