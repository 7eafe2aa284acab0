/*
 * Holds shared static mail locations: an inbox share, a deletion-list file inside it, and a local
 * folder.
 */
using System.Windows.Forms;



class EMail
{
    public EMail()
    {
    }
    public static string Inbox = @"\\fileserver.example\transport_inbox\";
    public static string ForDelete = Inbox + "fordelete.txt";
    public static string Path = @"c:\manifest";

    static PopMail pop = new PopMail();
}
