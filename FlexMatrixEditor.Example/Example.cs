using System;
using System.IO;

namespace FlexMatrixEditor
{
    /// <summary>
    /// Example: loads a 752-byte file, prints whether it is valid and the names of its first
    /// matrix keys, and saves it again.
    /// </summary>
    static class Example
    {
        static int Main(string[] args)
        {
            if (args.Length != 2)
            {
                Console.WriteLine("usage: FlexMatrixEditor.Example.exe <in.bin> <out.bin>");
                return 2;
            }
            CFormat LFormat = new CFormat();
            if (!LFormat.Load(args[0]))
            {
                Console.WriteLine("not a 752-byte file: " + args[0]);
                return 1;
            }
            Console.WriteLine("valid: " + LFormat.IsValid());
            for (int i = 0; i < 8; i++)
            {
                Console.WriteLine("key " + i + ": " + LFormat.SKeyValue2Name(LFormat.Matrix[i]));
            }
            using (FileStream LFs = File.Create(args[1]))
            {
                LFormat.Save(LFs);
            }
            Console.WriteLine("saved: " + args[1]);
            return 0;
        }
    }
}
