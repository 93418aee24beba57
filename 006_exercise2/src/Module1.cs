/*
 * Prints one startup message to the console, then the program exits.
 */
using System;

namespace exercise2
{
    sealed class Module1
    {

        [STAThread]
        public static void Main()
        {

            Console.WriteLine("Console application is running.");

        }

    }
}
