/*
 * Lists the file-open modes a session can request; DoInvoiceQueryRq passes qbFileOpenDoNotCare
 * when it begins its session.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace QBXMLRP2Lib
{
    [Guid("1BF2FE55-3BE7-44F7-AEC4-157814B73ADB"), TypeIdentifier("4351618f-9059-4a79-b638-dcb8b97b3262", "QBXMLRP2Lib.QBFileMode")]
    public enum QBFileMode
    {
        qbFileOpenSingleUser,
        qbFileOpenMultiUser,
        qbFileOpenDoNotCare
    }
}
