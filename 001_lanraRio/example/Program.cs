using System;
using System.IO;
using System.Windows.Forms;

namespace lanraRio.Example
{
    // Does QuickBooks' part only: builds the callback and hands it the event named on the command line.
    internal static class Program
    {
        private static int Main(string[] args)
        {
            if (args.Length != 1)
            {
                Console.Error.WriteLine("usage: mono lanraRio.Example.exe <event.xml>");
                return 2;
            }
            string eventXml = File.ReadAllText(args[0]);
            // The install makes the qb folder beside the library.
            Directory.CreateDirectory(Path.Combine(Application.StartupPath, "qb"));
            new Callback().inform(eventXml);
            Console.WriteLine(Path.Combine(Application.StartupPath, "qb", "tmpfile.xml"));
            return 0;
        }
    }
}
