/*
 * Solves the knights-and-knaves puzzle by brute force: each button click tries every true/false
 * assignment of the three people in WhatSays and writes each assignment that passes the three
 * checks into Label1, one line per match.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Windows;
using System.Windows.Forms;

namespace exercise7a
{
	public partial class Form1 : Form
	{
		private void Button1_Click(object sender, EventArgs e)
		{
			// Knights always say what they are and knaves always lie.
			// Calculate all values
			Label1.Text = "";
			int person = 0;
			do {
				WhatSays[person] = true;
				person = checked(person + 1);
			} while (!(person > 2));
			double i = 0.0;
			// Every pass flips WhatSays[0], and flips WhatSays[j] when i is a multiple of 2^j, so
			// the eight passes visit all combinations: for example, i=0 gives F,F,F, i=1 gives
			// T,F,F and i=2 gives F,T,F.
			do {
				WhatSays[0] = !WhatSays[0];
				int j = 1;
				do {
					if (Conversion.Int(i % Math.Pow(2.0, j)) == 0.0)
						WhatSays[j] = !WhatSays[j];
					j = checked(j + 1);
				} while (!(j > 2));
				// A match needs Anne to be the opposite of Bob, Bob the opposite of Charlie, and
				// Charlie true exactly when Anne and Bob are both false.
				if ((WhatSays[0] == !WhatSays[1]) && (WhatSays[1] == !WhatSays[2]) && (WhatSays[2] == (!WhatSays[0] && !WhatSays[1]))) {
					person = 0;
					do {
						Label1.Text += People[person] + ": " + Conversions.ToString(WhatSays[person]) + " ";
						person = checked(person + 1);
					} while (!(person > 2));
					Label1.Text += "\r\n";
				}
				i = i + 1.0;
			} while (!(i > 7.0));
		}
	}
}
