' Stand-in for the AutoUpdate library (see README): it can't be had, nor can its update site. It does
' the same work against the addresses its caller gives: remotePath publishes "version.txt" (a version
' such as 1.2.0.0) and, beside it, the program file itself; pingAddress is any address that answers
' when the site is reachable. This file names no address of its own.
Namespace AutoUpdate
Public Class AutoUpdate

    ''' <summary>
    ''' Returns True after fetching a newer program (saved beside the running one as "name.new", in
    ''' localPath or, when it is empty, in the program's own folder); False when the ping address
    ''' doesn't answer or nothing newer is published.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Public Function AutoUpdate(ByVal localPath As String, ByVal remotePath As String, ByVal pingAddress As String) As Boolean
        Dim program As System.Reflection.Assembly = System.Reflection.Assembly.GetCallingAssembly()
        If Not Risponde(pingAddress) Then Return False
        Try
            Dim client As New WebClient()
            Dim pubblicata As New Version(client.DownloadString(remotePath & "/version.txt").Trim())
            If pubblicata <= program.GetName().Version Then Return False
            Dim nomeFile As String = Path.GetFileName(program.Location)
            Dim cartella As String = If(String.IsNullOrEmpty(localPath), Path.GetDirectoryName(program.Location), localPath)
            client.DownloadFile(remotePath & "/" & nomeFile, Path.Combine(cartella, nomeFile & ".new"))
            Return True
        Catch ex As WebException
            Return False
        End Try
    End Function

    Private Shared Function Risponde(ByVal indirizzo As String) As Boolean
        Try
            Dim richiesta As HttpWebRequest = CType(WebRequest.Create(indirizzo), HttpWebRequest)
            richiesta.Timeout = 3000
            richiesta.GetResponse().Close()
            Return True
        Catch ex As WebException
            Return ex.Response IsNot Nothing
        End Try
    End Function

End Class
End Namespace
