Imports System.Net.Sockets

''' <summary>
''' Checks the version-up menu against an update page served locally, and against a page in a folder
''' named in the INI's Update section. ServePage answers every HTTP request with a fixed body and
''' records each request line. Each test compares the message box text, and the first also checks
''' the URL the program asked for.
''' </summary>
Public Class VersionCheckTests
    Inherits ProgramTest

    ''' <summary>
    ''' Filled on the listener's task and read by the test after Listener.Stop.
    ''' </summary>
    Private ReadOnly Requested As New List(Of String)
    Private Listener As TcpListener

    ''' <summary>
    ''' Serves the page for every request on 127.0.0.1, set as the standard proxy, so the program's
    ''' request for its update URL lands here; keeps each request line.
    ''' </summary>
    Private Sub ServePage(body As String)
        Listener?.Stop()
        ' Port 0 lets the system pick a free port, which is read back from LocalEndpoint for the
        ' proxy address.
        Listener = New TcpListener(Net.IPAddress.Loopback, 0)
        Listener.Start()
        ' The task keeps its own listener, so a later ServePage that replaces Listener stops only
        ' the old one.
        Dim server = Listener
        Threading.Tasks.Task.Run(Sub()
                                     Try
                                         Do
                                             Using client = server.AcceptTcpClient(), stream = client.GetStream()
                                                 Dim reader As New IO.StreamReader(stream)
                                                 ' Through a proxy the request line carries the
                                                 ' absolute URL, which is what the first test
                                                 ' asserts.
                                                 Requested.Add(reader.ReadLine())
                                                 ' Skips headers up to the blank line; VB treats
                                                 ' Nothing as equal to "", so a closed stream also
                                                 ' ends the loop.
                                                 Do While reader.ReadLine() <> ""
                                                 Loop
                                                 Dim bytes = Text.Encoding.UTF8.GetBytes(body)
                                                 ' Content-Length counts the UTF-8 bytes, so the
                                                 ' client knows where the HTTP/1.0 body ends.
                                                 Dim head = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Length: " & bytes.Length & vbCrLf & vbCrLf)
                                                 stream.Write(head, 0, head.Length)
                                                 stream.Write(bytes, 0, bytes.Length)
                                             End Using
                                         Loop
                                     Catch ex As SocketException
                                     End Try
                                 End Sub)
        ' Requests that use the default proxy go to this listener instead of the real host.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & CType(server.LocalEndpoint, Net.IPEndPoint).Port)
    End Sub

    <Fact>
    Sub Version_check_offers_a_newer_version_from_the_web_page()
        ServePage("<html><body>Version=9.0.0.0</body></html>")
        Dim main = OpenMain()
        ' No declines opening the newer version's page.
        Dim seen = Ui.Run(Sub() main.mnuHelpVerUp.PerformClick(), Ui.Reply(DialogResult.No))
        Listener.Stop()

        Assert.Equal({"GET http://www.vendor-site.example/update/2017/ORCA_NyuinSeikyu_Print.html HTTP/1.1"}, Requested)
        Assert.Equal({"バージョンアップ確認: 新しいバージョン 9.0.0.0 があります。(現在 1.0.0.0)" & vbCrLf & "開きますか？"}, seen)
    End Sub

    <Fact>
    Sub Same_version_says_none_is_newer_the_folder_setting_reads_the_folder_and_nothing_to_read_is_told()
        ' When the page's version equals the running one, the message box has only an OK to
        ' answer.
        ServePage("Version=1.0.0.0")
        Dim main = OpenMain()
        Assert.Equal({"バージョンアップ確認: お使いのバージョン 1.0.0.0 が最新です。"}, Ui.Run(Sub() main.mnuHelpVerUp.PerformClick(), Ui.Reply(DialogResult.OK)))
        Listener.Stop()

        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "orca_update_test")
        IO.Directory.CreateDirectory(folder)
        IO.File.WriteAllText(IO.Path.Combine(folder, "ORCA_NyuinSeikyu_Print.html"), "Version=1.2.0.0")
        ' With Mode set to Local, the same file name is read from this folder instead of the web.
        WritePrivateProfileString("Update", "Mode", "Local", IniFile)
        WritePrivateProfileString("Update", "Folder", folder, IniFile)
        Assert.Equal({"バージョンアップ確認: 新しいバージョン 1.2.0.0 があります。(現在 1.0.0.0)" & vbCrLf & "開きますか？"}, Ui.Run(Sub() main.mnuHelpVerUp.PerformClick(), Ui.Reply(DialogResult.No)))

        ' With the file gone there is nothing to read, and the check says so.
        IO.File.Delete(IO.Path.Combine(folder, "ORCA_NyuinSeikyu_Print.html"))
        Dim seen = Ui.Run(Sub() main.mnuHelpVerUp.PerformClick(), Ui.Reply(DialogResult.OK))
        ' StartsWith, because the message may add more text after this sentence.
        Assert.StartsWith("バージョンアップ確認: バージョン情報を取得できませんでした。", seen.Single())
    End Sub
End Class
