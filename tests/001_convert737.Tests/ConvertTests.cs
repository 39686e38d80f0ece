/*
 * Calls the convert737 program's non-public static Main through reflection inside the test
 * process, so its console output and output file can be checked directly. One test writes a UTF-8
 * input file with no byte-order mark and compares the output file byte for byte; the other passes
 * a single argument and expects usage text and no output file.
 */
using System;
using System.IO;
using System.Reflection;
using System.Text;
using Xunit;

namespace convert737.Tests
{
    public class ConvertTests
    {
        static void RunMain(params string[] args)
        {
            var program = Assembly.Load("convert737").GetType("convert737.Program");
            program.GetMethod("Main", BindingFlags.Static | BindingFlags.NonPublic)
                   .Invoke(null, new object[] { args });
        }

        [Fact]
        public void GreekAndLatinTextBecomesCodePage737Bytes()
        {
            string input = Path.GetTempFileName(), output = Path.GetTempFileName();
            File.WriteAllText(input, "ΑΒΓ αβγ ΩΣ abc 12", new UTF8Encoding(false));
            RunMain(input, output);
            Assert.Equal(new byte[] { 0x80, 0x81, 0x82, 0x20, 0x98, 0x99, 0x9A, 0x20, 0x97, 0x91,
                                      0x20, 0x61, 0x62, 0x63, 0x20, 0x31, 0x32 },
                         File.ReadAllBytes(output));
        }

        [Fact]
        public void WrongArgumentCountPrintsUsageAndWritesNothing()
        {
            // A new GUID path is used rather than GetTempFileName, which would create the file and
            // so make the File.Exists check fail.
            string output = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString());
            var console = new StringWriter();
            var previous = Console.Out;
            Console.SetOut(console);
            try { RunMain(output); } finally { Console.SetOut(previous); }
            Assert.StartsWith("Usage:", console.ToString());
            Assert.False(File.Exists(output));
        }
    }
}
