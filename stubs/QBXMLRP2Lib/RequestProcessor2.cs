// Stand-in for QBXMLRP2Lib.RequestProcessor2, the QuickBooks SDK's COM request processor (QuickBooks,
// the host program, can't be had here). It has only the members lanraRio's Callback calls and answers
// InvoiceQueryRq from the company data file company.xml (beside lanraRio.dll, or the file BeginSession names).
using System;
using System.Collections.Generic;
using System.IO;
using System.Xml;

namespace QBXMLRP2Lib
{
    /// <summary>
    /// appID and appName are ignored in this stub, whereas the SDK's OpenConnection uses them to
    /// identify the application to QuickBooks.
    /// </summary>
    public class RequestProcessor2
    {
        private bool connectionOpen;
        private string ticket;
        private string companyFile;

        public void OpenConnection(string appID, string appName)
        {
            connectionOpen = true;
        }

        /// <summary>
        /// reqFileMode is ignored in this stub, which only ever reads the company file, while the
        /// SDK passes it to QuickBooks to choose how the file is opened.
        /// </summary>
        public string BeginSession(string qbFileName, QBFileMode reqFileMode)
        {
            if (!connectionOpen)
                throw new InvalidOperationException("BeginSession: no connection is open.");
            // An empty name means the company file open in QuickBooks: here the one beside this assembly.
            companyFile = qbFileName != "" ? qbFileName : Path.Combine(Path.GetDirectoryName(new Uri(typeof(RequestProcessor2).Assembly.CodeBase).LocalPath), "company.xml");
            if (!File.Exists(companyFile))
                throw new FileNotFoundException("BeginSession: company file not found.", companyFile);
            ticket = Guid.NewGuid().ToString("B");
            return ticket;
        }

        public string ProcessRequest(string ticket, string inputRequest)
        {
            CheckTicket(ticket);
            XmlDocument request = new XmlDocument();
            request.LoadXml(inputRequest);
            XmlDocument company = new XmlDocument();
            company.Load(companyFile);

            XmlDocument reply = new XmlDocument();
            reply.AppendChild(reply.CreateXmlDeclaration("1.0", null, null));
            XmlElement msgs = (XmlElement)reply.AppendChild(reply.CreateElement("QBXML")).AppendChild(reply.CreateElement("QBXMLMsgsRs"));
            foreach (XmlElement rq in request.SelectNodes("/QBXML/QBXMLMsgsRq/*"))
            {
                // Only InvoiceQueryRq is answered here and any other request throws, whereas the
                // SDK's processor hands every qbXML request to QuickBooks, which answers many
                // request types.
                if (rq.Name != "InvoiceQueryRq")
                    throw new NotSupportedException("ProcessRequest: " + rq.Name + " is not answered by this stand-in.");
                XmlElement rs = (XmlElement)msgs.AppendChild(reply.CreateElement("InvoiceQueryRs"));
                if (rq.HasAttribute("requestID"))
                    rs.SetAttribute("requestID", rq.GetAttribute("requestID"));
                bool lines = rq["IncludeLineItems"] != null && (rq["IncludeLineItems"].InnerText == "1" || rq["IncludeLineItems"].InnerText == "true");
                List<string> ids = new List<string>();
                foreach (XmlNode id in rq.SelectNodes("TxnID"))
                    ids.Add(id.InnerText);
                List<string> found = new List<string>();
                foreach (XmlElement inv in company.SelectNodes("//InvoiceRet"))
                {
                    if (ids.Count > 0 && !ids.Contains(inv["TxnID"].InnerText))
                        continue;
                    found.Add(inv["TxnID"].InnerText);
                    XmlElement copy = (XmlElement)reply.ImportNode(inv, true);
                    if (!lines)
                        foreach (XmlNode line in copy.SelectNodes("InvoiceLineRet"))
                            copy.RemoveChild(line);
                    rs.AppendChild(copy);
                }
                string missing = ids.Find(id => !found.Contains(id));
                if (missing == null)
                    SetStatus(rs, "0", "Info", "Status OK");
                else
                    SetStatus(rs, "500", "Warn", "The query request has not been fully completed. There was a required element (\"" + missing + "\") that could not be found in QuickBooks.");
            }
            return reply.OuterXml;
        }

        public void EndSession(string ticket)
        {
            CheckTicket(ticket);
            this.ticket = null;
        }

        public void CloseConnection()
        {
            if (ticket != null)
                throw new InvalidOperationException("CloseConnection: a session is still open.");
            connectionOpen = false;
        }

        private void CheckTicket(string ticket)
        {
            if (this.ticket == null || ticket != this.ticket)
                throw new InvalidOperationException("The ticket does not name an open session.");
        }

        private static void SetStatus(XmlElement rs, string code, string severity, string message)
        {
            rs.SetAttribute("statusCode", code);
            rs.SetAttribute("statusSeverity", severity);
            rs.SetAttribute("statusMessage", message);
        }
    }
}
