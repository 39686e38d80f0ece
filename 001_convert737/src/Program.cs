using System;
using System.IO;
using System.Text;

namespace convert737
{
    class Program
    {
        static void Main(string[] args)
        {
            if (args.GetLength(0) != 2 )
            {
                Usage();
                return;
            }

            // args[0] is read as UTF-8 input and args[1] is the output, despite the variable
            // names; swapping arguments would overwrite the input.
            String filename737 = args[0];
            String filenameUNI = args[1];

            FileStream f1 = new FileStream(filename737, FileMode.Open, FileAccess.Read );
            FileStream f2 = new FileStream(filenameUNI, FileMode.Create, FileAccess.Write );

            StreamReader r = new StreamReader(f1, Encoding.UTF8);
            // Code page 737 has no Greek-plus-Latin superset, so characters it lacks become its
            // fallback replacement.
            StreamWriter w = new StreamWriter(f2, Encoding.GetEncoding(737));
            w.Write(r.ReadToEnd());
            r.Close();
            // Closing the writer flushes buffered output; skipping it can leave the file
            // truncated.
            w.Close();
            
        }

        static void Usage()
        {
            Console.WriteLine( "Usage:\nconvert437 [infile] [outfile]\n" );
        }
    }
}
