/*
 * Handles qbXML event notifications passed to inform as XML text. For an invoice or sales order
 * Add or Modify event, it fetches that transaction with its line items over a fresh
 * request-processor connection and session. It then writes the reply to tmpfile.xml under apppath.
 * The constructor sets apppath and, on first run, writes it to a settings file; inform and Logit
 * both build their paths from apppath. Failures are logged to a daily file through Logit rather
 * than thrown, except in the constructor, which shows a message box.
 */
using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using QBXMLRP2Lib;
using System.Windows.Forms;
using System.Xml;
using lanraRio.My;

namespace lanraRio
{
    public class Callback
    {
        private object zenverix;
        /// <summary>
        /// Startup folder plus \qb\ with a trailing backslash; inform writes tmpfile.xml under it,
        /// and Logit strips \qb so logs land in the startup folder.
        /// </summary>
        public string apppath;

        public Callback()
        {
            try
            {
                // Set before the first-run write below, so a failed write can't leave it null.
                apppath = Application.StartupPath + "\\qb\\";
                // Dir returns an empty string when nothing matches, so this branch runs only when
                // the settings file is absent; an existing file is left untouched.
                if (Operators.CompareString(FileSystem.Dir(Application.StartupPath + "\\myqbsettings.zenverix", FileAttribute.Normal), "", false) == 0)
                {
                    int saveFP = FileSystem.FreeFile();
                    FileSystem.FileOpen(saveFP, Application.StartupPath + "\\myqbsettings.zenverix", OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1);
                    apppath = Application.StartupPath + "\\qb\\";
                    // Print adds no newline, so the file holds just the folder text.
                    FileSystem.Print(saveFP, Application.StartupPath + "\\qb\\");
                    FileSystem.FileClose(new int[] { saveFP });
                }
                
            }
            catch (Exception se)
            {
                // An error from the first-run write shows a message box, and construction still
                // completes.
                ProjectData.SetProjectError(se);
                Interaction.MsgBox(se.Message);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Returns the raw response XML for one transaction ID with line items, or null if a step
        /// fails before ProcessRequest returns. Each call opens and closes its own connection and
        /// session.
        /// </summary>
        public object DoInvoiceQueryRq(string country, short majorVersion, short minorVersion, string txn)
        {
            object responseString = null;
            // These flags record what is open, so the catch block undoes only those steps, ending
            // the session before closing the connection.
            bool sessionBegun = false;
            bool connectionOpen = false;
            QBXMLRP2Lib.RequestProcessor2 rp = null;

            string ticket = null;
            try
            {
                sessionBegun = false;
                connectionOpen = false;
                rp = new QBXMLRP2Lib.RequestProcessor2();

                rp.OpenConnection("", "ZENVERIX FOR QB");
                connectionOpen = true;
                
                // The returned ticket identifies the session and must be passed to ProcessRequest
                // and EndSession.
                ticket = rp.BeginSession("", QBFileMode.qbFileOpenDoNotCare);
                sessionBegun = true;


                // Escape turns characters such as & and < in the ID into entities, so A&B becomes
                // A&amp;B and cannot break the request XML.
                string sampInvoiceQueryRq = "<?xml version=\"1.0\"?>\r\n<?qbxml version=\"4.0\"?>\r\n" + "<QBXML>\r\n" + "<QBXMLMsgsRq onError=\"stopOnError\"> \r\n<InvoiceQueryRq requestID=\"0\" ><TxnID>" + System.Security.SecurityElement.Escape(txn) + "</TxnID><IncludeLineItems>1</IncludeLineItems></InvoiceQueryRq>\r\n" + " </QBXMLMsgsRq>\r\n" + " </QBXML> ";

                responseString = rp.ProcessRequest(ticket, sampInvoiceQueryRq);
                rp.EndSession(ticket);
                // Each flag is cleared right after its step, so a later failure does not repeat
                // that cleanup.
                sessionBegun = false;
                rp.CloseConnection();
                connectionOpen = false;
            }
            catch (Exception se)
            {
                ProjectData.SetProjectError(se);
                this.Logit("lanrario:" + Conversions.ToString(DateAndTime.Now) + ":" + se.Message);
                if (sessionBegun)
                {
                    rp.EndSession(ticket);
                }
                if (connectionOpen)
                {
                    rp.CloseConnection();
                }
                ProjectData.ClearProjectError();

            }


         
            // If a failure comes after ProcessRequest returns, the response is still returned.
            return responseString;
        }

        /// <summary>
        /// Logs the notification, removes the previous tmpfile.xml, and then queries and saves the
        /// reply only for matching events. Exceptions are caught and logged, so nothing reaches the
        /// caller.
        /// </summary>
        public void inform(string sxml)
        {

            Logit("NEW CALLBACK:"+sxml); try
            {

                try
                {
                    // Removing the old file first means a skipped event leaves no stale reply
                    // behind; a failed delete is logged and processing continues.
                    if (Operators.CompareString(FileSystem.Dir(apppath + "\\tmpfile.xml", FileAttribute.Normal), "", false) != 0)
                    {
                        FileSystem.Kill(apppath + "\\tmpfile.xml");
                    }
                }
                catch (Exception se)
                {
                    ProjectData.SetProjectError(se);
                    this.Logit("lanrario:" + Conversions.ToString(DateAndTime.Now) + ":" + se.Message);
                    ProjectData.ClearProjectError();
                }

                string responseString = null;

                XmlDocument doc = new XmlDocument();
                // Malformed XML throws here and is logged by the outer catch.
                doc.LoadXml(sxml);

                if(doc.GetElementsByTagName("DataEvent").Count> 0)
                {


                    // Only the first DataEvent is examined; any others in the same message are
                    // ignored.
                    XmlNode txnevent = doc.GetElementsByTagName("DataEvent").Item(0);
                    if (txnevent["TxnEvent"] != null)
                    {
                        XmlNode txn = txnevent["TxnEvent"];
                        // The comparisons are case-sensitive, and a missing TxnEventType or
                        // TxnEventOperation element throws, which the outer catch logs.
                        if ((((Operators.CompareString(txn["TxnEventType"].InnerText, "Invoice", false) == 0) | (Operators.CompareString(txn["TxnEventType"].InnerText, "SalesOrder", false) == 0))))
                        {
                            if (Operators.CompareString(txn["TxnEventOperation"].InnerText, "Add", false) == 0 | Operators.CompareString(txn["TxnEventOperation"].InnerText, "Modify", false) == 0)
                            {
                                // The versions are kept as text in settings and parsed with
                                // ToShort for the call; a non-numeric value throws and is logged.
                                My.MySettingsProperty.Settings.qbmajor= doc.GetElementsByTagName("MajorVersion").Item(0).InnerText;
                                My.MySettingsProperty.Settings.qbminor = doc.GetElementsByTagName("MinorVersion").Item(0).InnerText;
                                responseString = Conversions.ToString(this.DoInvoiceQueryRq("US", Conversions.ToShort(doc.GetElementsByTagName("MajorVersion").Item(0).InnerText), Conversions.ToShort(doc.GetElementsByTagName("MinorVersion").Item(0).InnerText), txn["TxnID"].InnerText));


                                int zenverix = FileSystem.FreeFile();
                                try
                                {
                                    // The finally block releases the file number even if opening
                                    // or printing fails.
                                    FileSystem.FileOpen(zenverix, apppath + "\\tmpfile.xml", OpenMode.Output, OpenAccess.Write, OpenShare.Default, -1);
                                    FileSystem.Print(zenverix, responseString);
                                }
                                catch (Exception se)
                                {
                                    ProjectData.SetProjectError(se);
                                    this.Logit("lanrario:" + Conversions.ToString(DateAndTime.Now) + ":" + se.Message);
                                    ProjectData.ClearProjectError();
                                }
                                finally
                                {
                                    FileSystem.FileClose(new int[] { zenverix });
                                }
                            }
                            else
                            {
                                // Operations other than Add and Modify are only logged by name;
                                // nothing is queried or written.
                                Logit("lanrario:" + Conversions.ToString(DateAndTime.Now) + ":" + txn["TxnEventOperation"].InnerText);
                            }



                        }

                    }
                }

                doc = null;
            }
            catch (Exception se)
            {
                ProjectData.SetProjectError(se);
                this.Logit("lanrario:" + Conversions.ToString(DateAndTime.Now) + ":" + se.Message);
                ProjectData.ClearProjectError();

            }


        }


        
        /// <summary>
        /// Appends a timestamped line to a per-day log. Replace removes every \qb from apppath, so
        /// C:\App\qb\ gives C:\App\qb-logfile-Y-M-D.txt, with the month and day unpadded (3, not
        /// 03).
        /// </summary>
        internal void Logit(string sData)
        {
            try
            {
                int zenverix = FileSystem.FreeFile();

                FileSystem.FileOpen(zenverix, apppath.Replace("\\qb", "") + "\\qb-logfile-" + Conversions.ToString(DateAndTime.Now.Year) + "-" + Conversions.ToString(DateAndTime.Now.Month) + "-" + Conversions.ToString(DateAndTime.Now.Day) + ".txt", OpenMode.Append, OpenAccess.Default, OpenShare.Default, -1);
                // Print adds no newline itself, so vbCrLf ends each entry.
                FileSystem.Print(zenverix, Conversions.ToString(DateAndTime.Now) + " " + sData + Constants.vbCrLf);
                FileSystem.FileClose(new int[] { zenverix });
            }
            catch (Exception se)
            {
                // Logging errors are swallowed, so a Logit call inside another catch block cannot
                // throw again.
                ProjectData.SetProjectError(se);
                ProjectData.ClearProjectError();

            }
        }



    }
}
