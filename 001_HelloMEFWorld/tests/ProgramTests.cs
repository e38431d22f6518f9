/*
 * Runs the program's entry point with the console redirected, then checks that the captured output
 * contains both the Customer and the Employee greetings.
 */
using System;
using System.IO;
using System.Reflection;
using Xunit;

namespace HelloMEFWorld.Tests
{
    public class ProgramTests
    {
        [Fact]
        public void MainComposesBothPartsAndEachGreets()
        {
            var output = new StringWriter();
            TextReader oldIn = Console.In;
            TextWriter oldOut = Console.Out;
            // Gives Main two empty lines to read in place of real keyboard input.
            Console.SetIn(new StringReader(Environment.NewLine + Environment.NewLine));
            Console.SetOut(output);
            try
            {
                // Main is static and not public, so it is found through reflection and invoked
                // with no target and an empty argument array.
                typeof(Program).GetMethod("Main", BindingFlags.NonPublic | BindingFlags.Static)
                    .Invoke(null, new object[] { new string[0] });
            }
            finally
            {
                // Restores the real console even if Main throws, so later tests are not left
                // writing into this buffer.
                Console.SetIn(oldIn);
                Console.SetOut(oldOut);
            }

            Assert.Contains("I am your Customer", output.ToString());
            Assert.Contains("I am your Employee", output.ToString());
        }
    }
}
