/*
 * Checks Callback end to end by passing it event XML and then reading what it leaves behind: the
 * reply file in the qb folder, the dated log file and the saved host version settings. Each test
 * gets a fresh instance from xUnit, so the constructor runs first every time and removes any reply
 * left by an earlier test. LoggedBy isolates the log text written by a single call, because the
 * log file is shared across tests and runs.
 */
using System;
using System.IO;
using System.Windows.Forms;
using System.Xml;
using lanraRio;
using Xunit;

namespace lanraRio.Tests
{
    // Drives Callback as QuickBooks does: new Callback(), then inform(event XML); the request
    // processor answering it is the stand-in, reading stubs/QBXMLRP2Lib/company.xml.
    public class CallbackTests
    {
        private readonly string tmpfile = Path.Combine(Application.StartupPath, "qb", "tmpfile.xml");
        /// <summary>
        /// Year, month and day go in unpadded, so a single-digit month shows as one digit in the
        /// name.
        /// </summary>
        private readonly string logfile = Path.Combine(Application.StartupPath, "qb-logfile-" + DateTime.Now.Year + "-" + DateTime.Now.Month + "-" + DateTime.Now.Day + ".txt");

        public CallbackTests()
        {
            // The install makes the qb folder beside the host.
            Directory.CreateDirectory(Path.GetDirectoryName(tmpfile));
            // File.Delete does not throw when the file is absent, so a first run needs no check;
            // the absence assertions below depend on this reset.
            File.Delete(tmpfile);
        }

        private static string Event(string txnEvent)
        {
            // The HostInfo version 13.2 placed in every event is what the first test expects to
            // find in Settings afterwards.
            return "<?xml version=\"1.0\"?><QBXML><QBXMLEvents><DataEvent><HostInfo><MajorVersion>13</MajorVersion><MinorVersion>2</MinorVersion></HostInfo>"
                + txnEvent + "</DataEvent></QBXMLEvents></QBXML>";
        }

        private string LoggedBy(Action call)
        {
            // Taking the length before the call means only the text that call appends is returned;
            // with no log yet the start is 0.
            long before = File.Exists(logfile) ? new FileInfo(logfile).Length : 0;
            call();
            // The call must leave a log file, or ReadAllText throws.
            return File.ReadAllText(logfile).Substring((int)before);
        }

        [Fact]
        public void InvoiceAddWritesThatInvoicesReplyAndSetsVersions()
        {
            new Callback().inform(Event("<TxnEvent><TxnEventType>Invoice</TxnEventType><TxnEventOperation>Add</TxnEventOperation><TxnID>1B7-1700000002</TxnID></TxnEvent>"));

            XmlDocument reply = new XmlDocument();
            reply.Load(tmpfile);
            Assert.Equal("0", ((XmlElement)reply.SelectSingleNode("//InvoiceQueryRs")).GetAttribute("statusCode"));
            Assert.Equal("1042", reply.SelectSingleNode("//InvoiceRet[TxnID='1B7-1700000002']/RefNumber").InnerText);
            Assert.Single(reply.SelectNodes("//InvoiceRet"));
            Assert.Single(reply.SelectNodes("//InvoiceRet/InvoiceLineRet"));
            Assert.Equal("13", Settings.Default.qbmajor);
            Assert.Equal("2", Settings.Default.qbminor);
        }

        [Fact]
        public void DeleteEventWritesNoFileAndIsLogged()
        {
            // A stale reply is planted so the assertion below shows that a Delete event removes
            // it.
            File.WriteAllText(tmpfile, "reply of an older event");

            string log = LoggedBy(() => new Callback().inform(Event("<TxnEvent><TxnEventType>Invoice</TxnEventType><TxnEventOperation>Delete</TxnEventOperation><TxnID>1A2-1700000001</TxnID></TxnEvent>")));

            Assert.False(File.Exists(tmpfile));
            Assert.Contains(":Delete", log);
        }

        [Fact]
        public void EventWithoutTxnEventPartsIsLoggedNotThrown()
        {
            // An exception escaping inform would fail this test, so passing proves that a
            // malformed event is only logged.
            string log = LoggedBy(() => new Callback().inform(Event("<TxnEvent></TxnEvent>")));

            Assert.False(File.Exists(tmpfile));
            Assert.Contains("lanrario:", log);
        }
    }
}
