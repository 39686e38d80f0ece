/*
 * Reads a whole UTF-8 text file and writes its text to a second file encoded in code page 737,
 * taking both paths from the command line.
 */
using System;
using System.IO;
using System.Text;

namespace convert737
{
    class Program
    {
        static void Main(string[] args)
        {
            // Any argument count other than exactly two prints usage and exits before any file is
            // opened.
            if (args.GetLength(0) != 2 )
            {
                Usage();
                return;
            }

            // args[0] is read as UTF-8 input and args[1] is the output; swapping arguments would
            // overwrite the input.
            String inputFilename = args[0];
            String outputFilename = args[1];

            FileStream f1 = new FileStream(inputFilename, FileMode.Open, FileAccess.Read );
            // FileMode.Create truncates an existing output file.
            FileStream f2 = new FileStream(outputFilename, FileMode.Create, FileAccess.Write );

            StreamReader r = new StreamReader(f1, Encoding.UTF8);
            StreamWriter w = new StreamWriter(f2, Encoding.GetEncoding(737));
            w.Write(r.ReadToEnd());
            r.Close();
            // Closing the writer flushes its buffered text; skipping this can leave the output
            // file incomplete.
            w.Close();
            
        }

        static void Usage()
        {
            Console.WriteLine( "Usage:\nconvert437 [infile] [outfile]\n" );
        }
    }
}
