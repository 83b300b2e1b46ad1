Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>What ends outside the programs: the update server, SMTP and the shell (their stand-ins).</summary>
Module TestsServers

    ''' <summary>
    ''' Requests for both addresses go to the local server that UpdateServer sets as the proxy.
    ''' </summary>
    Const PhpAdresse As String = "http://www.updates.example/Dateien/V5/LORVINEX/LORVINEX.PHP"
    Const LogAdresse As String = "http://www.updates.example/Dateien/V5/LORVINEX/LORVINEXChange.txt"

    Friend Function FreePort() As Integer
        ' Port 0 lets the system pick a free loopback port, which is read and then released so
        ' that the server started next can bind it.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
    End Function

    ''' <summary>Starts a server process and waits until it takes connections on port.</summary>
    Friend Function Server(file As String, arguments As String, port As Integer) As Process
        Dim p = Process.Start(New ProcessStartInfo(file, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        ' Up to 100 tries 100 ms apart, about ten seconds; a connection that opens means the
        ' server is listening, and Using closes the probe at once.
        For i = 1 To 100
            Try
                Using c As New TcpClient("127.0.0.1", port)
                    Return p
                End Using
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        ' If the server never listens, it is killed so that no stray process outlives the run.
        p.Kill()
        Throw New Exception(file & " did not start")
    End Function

    ''' <summary>The update-server stand-in with this change log, reached as the proxy of every WebClient.</summary>
    Friend Function UpdateServer(changeLog As String) As Process
        Dim file = Path.Combine(Arbeit, "LORVINEXChange.txt")
        IO.File.WriteAllText(file, changeLog)
        Dim port = FreePort()
        ' DefaultWebProxy is process-wide and Reset does not restore it, so later requests in this
        ' run still go to this port, even after the server is killed.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
        ' The executable, port and change-log file are passed as arguments, with the paths quoted
        ' for spaces.
        Return Server("mono", """" & Folder & "UpdateServer.exe"" " & port & " """ & file & """", port)
    End Function

    Friend Function SilentCheck() As DialogResult
        ' The current version is 1002 with Silent set, and the tests expect Yes from ShowDialog
        ' only when the server reports a higher version.
        ValteNor.Updatecheck = New ValteNor.mdlCheckForUpdates.UpdateCheck_Struct With {.CheckforFull = True,
            .URL_PHP_FULL = PhpAdresse, .ChangeURLPath = LogAdresse, .CurrentFullVersion = 1002, .Silent = True}
        Using form As New ValteNor.FrmCheckforUpdates
            Return form.ShowDialog()
        End Using
    End Function

    Public Sub SilentUpdateCheckAnswersYesOnlyForNewerVersion()
        ' The shared log goes to a file in the work folder.
        ValteNor.mdlAllgemein_Mini.Protokoll = New ValteNor.mdlAllgemein_Mini.Protokolldatei(Path.Combine(Arbeit, "log.txt"))
        ' The change log lists 1003 above the current 1002, so an update is due.
        Dim p = UpdateServer("V:1003 Neu" & vbCrLf & "V:1002 Alt")
        Try
            Check(SilentCheck() = DialogResult.Yes, "no update found")
        Finally
            p.Kill()
        End Try
        p = UpdateServer("V:1002 Alt")
        Try
            Check(SilentCheck() = DialogResult.No, "update found")
        Finally
            p.Kill()
        End Try
        ' The server is gone but the proxy still points at its port, so the request fails, and a
        ' failed check must count as no update.
        Check(SilentCheck() = DialogResult.No, "unreachable server counts as update")
    End Sub

    Friend Function UpdateDialog(Optional clickLink As Boolean = False) As ValteNor.FrmCheckforUpdates
        ' shown keeps the last update dialog seen, so the caller can read its fields after the
        ' main window is closed.
        Dim shown As ValteNor.FrmCheckforUpdates = Nothing
        Dim form = OpenValteNor()
        Dialogs(Sub() form.cmdUpdateCheck.PerformClick(), Sub(f)
                                                            ' Any other box is simply closed.
                                                            If TypeOf f IsNot ValteNor.FrmCheckforUpdates Then f.Close() : Return
                                                            Dim first = shown Is Nothing
                                                            shown = CType(f, ValteNor.FrmCheckforUpdates)
                                                            ' The click runs outside the timer's tick, so that an error box it shows is closed by the next tick.
                                                            If clickLink AndAlso first Then shown.BeginInvoke(Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(shown.llblDownloadlink, {New LinkLabelLinkClickedEventArgs(shown.llblDownloadlink.Links(0))})) : Return
                                                            ' On a later tick, with first now False, OK is
                                                            ' clicked to close the dialog.
                                                            shown.cmdOK.PerformClick()
                                                        End Sub)
        CloseValteNor(form)
        Return shown
    End Function

    Public Sub UpdateDialogShowsChangesAboveCurrentVersion()
        ' The first change-log line is the download link, and only entries above 1002 belong in
        ' the change text.
        Dim p = UpdateServer("http://download.example/LORVINEX-1003.zip" & vbCrLf & "V:1003 Neue Funktion" & vbCrLf & "V:1002 Alte Funktion")
        ' The link click is expected to reach the Explorer program found first on PATH.
        ExplorerLeeren()
        Try
            Dim shown = UpdateDialog(clickLink:=True)
            CheckContains(shown.txtChange.Text, "Eine neue Programmversion wurde gefunden.")
            CheckContains(shown.txtChange.Text, "V:1003 Neue Funktion")
            ' Older entries and the link line must not appear in the change text.
            Check(Not shown.txtChange.Text.Contains("V:1002") AndAlso Not shown.txtChange.Text.Contains("download.example"), shown.txtChange.Text)
            Check(shown.llblDownloadlink.Text = "http://download.example/LORVINEX-1003.zip", shown.llblDownloadlink.Text)
            Check(Geoeffnet(1).SequenceEqual({"http://download.example/LORVINEX-1003.zip"}), String.Join("|", Geoeffnet(1)))
        Finally
            p.Kill()
        End Try
        ' Only version 1002 is listed, so the dialog must say that no new version exists.
        p = UpdateServer("http://download.example/LORVINEX-1002.zip" & vbCrLf & "V:1002 Alte Funktion")
        Try
            CheckContains(UpdateDialog().txtChange.Text, "Keine neue Programmversion vorhanden.")
        Finally
            p.Kill()
        End Try

        ' A newer version whose change log can't be loaded: the dialog says so.
        ValteNor.mdlAllgemein_Mini.Protokoll = New ValteNor.mdlAllgemein_Mini.Protokolldatei(Path.Combine(Arbeit, "log.txt"))
        ' Silent is not set, and the change log points at a file URI in the work folder that is
        ' never written, while the version still comes from the local server.
        ValteNor.Updatecheck = New ValteNor.mdlCheckForUpdates.UpdateCheck_Struct With {.CheckforFull = True,
            .URL_PHP_FULL = PhpAdresse, .ChangeURLPath = New Uri(Path.Combine(Arbeit, "fehlt.txt")).AbsoluteUri, .CurrentFullVersion = 1002}
        Dim text = ""
        p = UpdateServer("V:1003 Neue Funktion")
        Try
            Using dialog As New ValteNor.FrmCheckforUpdates
                ' The timer reads the dialog's change text into text and then closes the dialog,
                ' so the check after it can use the text.
                Dialogs(Sub() dialog.ShowDialog(), Sub(f)
                                                      text = CType(f, ValteNor.FrmCheckforUpdates).txtChange.Text
                                                      f.Close()
                                                  End Sub)
            End Using
        Finally
            p.Kill()
        End Try
        CheckContains(text, "Die Datei mit den aktuellen Versionsänderungen kann nicht geladen werden.")
    End Sub

    ''' <summary>A real SMTP server (Debian's aiosmtpd) that drops each mail into maildir/new.</summary>
    Friend Function MailServer(ByRef port As Integer) As Process
        ' aiosmtpd's Mailbox handler stores each received mail as a file in a maildir under the
        ' work folder, and port is ByRef so the caller learns which port was chosen.
        port = FreePort()
        Return Server("/usr/bin/python3", "-m aiosmtpd -n -l 127.0.0.1:" & port & " -c aiosmtpd.handlers.Mailbox """ & Path.Combine(Arbeit, "maildir") & """", port)
    End Function

    Friend Function Mails() As String()
        Dim box = Path.Combine(Arbeit, "maildir", "new")
        ' The new folder appears only once a mail has arrived, so its absence means none was sent.
        If Not Directory.Exists(box) Then Return {}
        Return Directory.GetFiles(box).Select(Function(f) File.ReadAllText(f)).ToArray()
    End Function

    Public Sub SmtpTestDeliversOnlyWithRecipientPortAndSender()
        Dim port As Integer
        Dim p = MailServer(port)
        Try
            Dim form = OpenValteNor()
            form.TCBasis.SelectedTab = form.TPMail
            form.txtSMTPServer.Text = "127.0.0.1"
            form.txtSMTPPort.Text = port.ToString()
            ' An empty user name makes the test send without authentication.
            form.txtSMTPAuthUserName.Text = ""
            form.txtSMTPAbsender.Text = "lorvinex@example.invalid"
            form.txtSMTPEmpfaenger.Text = "buchhaltung@example.invalid"
            CheckContains(Dialogs(Sub() form.cmdSMTPTest.PerformClick()), "Mail wurde verschickt.")
            Dim sent = Mails()
            Check(sent.Length = 1, sent.Length & " mails")
            CheckContains(sent(0), "Subject: Testnachricht von ValteNor")
            CheckContains(sent(0), "To: buchhaltung@example.invalid")

            ' Each of the three fields in turn is set to a single space and then restored, so only
            ' one is missing at a time, and any of the three messages passes.
            For Each leer In {form.txtSMTPEmpfaenger, form.txtSMTPPort, form.txtSMTPAbsender}
                Dim alt = leer.Text
                leer.Text = " "
                Dim text = Dialogs(Sub() form.cmdSMTPTest.PerformClick())
                Check(text.Contains("Kein Empfänger angegeben.") OrElse text.Contains("Kein SMTP Port angegeben.") OrElse text.Contains("Kein Absender angegeben."), text)
                leer.Text = alt
            Next
            ' Still exactly one mail: none of the three attempts may reach the server.
            Check(Mails().Length = 1, "sent without recipient, port or sender")
            CloseValteNor(form)
        Finally
            p.Kill()
        End Try
    End Sub

    Public Sub BrivaliaMailsErrorsOnlyWithErrorMail()
        Dim port As Integer
        Dim p = MailServer(port)
        Try
            ' AZ exists but ARCHIV names a missing folder, which gives the run an error to report;
            ' the same lines are reused with ERRORMAIL appended.
            Dim ini = {"[ORDNER]", "AZ=" & Ordner("az"), "ARCHIV=" & Arbeit & "/fehlt",
                       "[MAIL]", "SERVER=127.0.0.1", "PORT=" & port, "ABSENDER=brivalia@example.invalid", "EMPFAENGER=buchhaltung@example.invalid", "AUTHUSERNAME="}
            WriteIni(ini.Concat({"ERRORMAIL=FALSE"}).ToArray())
            ' RunBrivalia deletes the log folder first, so each run's log stands alone.
            RunBrivalia()
            Check(Mails().Length = 0, "mailed with ERRORMAIL=FALSE")
            WriteIni(ini.Concat({"ERRORMAIL=TRUE"}).ToArray())
            CheckContains(RunBrivalia(), "Den Archivordner: " & Arbeit & "/fehlt gibt es gar nicht.")
            Dim sent = Mails()
            Check(sent.Length = 1, sent.Length & " mails")
            CheckContains(sent(0), "Subject: BRIVALIA")
            CheckContains(sent(0), "gibt es gar nicht.")
        Finally
            p.Kill()
        End Try
    End Sub

    ''' <summary>What the Explorer stand-in was asked to open.</summary>
    Friend Function Geoeffnet(expectedLines As Integer) As String()
        ' Polls for up to about ten seconds, because the opener runs as a separate process and
        ' writes its file later.
        Dim file = Folder & "explorer.txt"
        For i = 1 To 100
            If IO.File.Exists(file) AndAlso IO.File.ReadAllLines(file).Length >= expectedLines Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' Returns whatever lines exist after the wait, or an empty array when the file never
        ' appeared, so the caller's message shows what arrived.
        Return If(IO.File.Exists(file), IO.File.ReadAllLines(file), {})
    End Function

    ''' <summary>Puts the Explorer stand-in on PATH with nothing opened yet.</summary>
    Friend Sub ExplorerLeeren()
        ' Folder, with its trailing slash trimmed, goes first on PATH behind a colon separator, so
        ' a program of the same name there is found before any other, and child processes inherit
        ' this PATH.
        Environment.SetEnvironmentVariable("PATH", Folder.TrimEnd("/"c) & ":" & Environment.GetEnvironmentVariable("PATH"))
        ' Deleting explorer.txt makes the line counts in Geoeffnet start from zero.
        If File.Exists(Folder & "explorer.txt") Then File.Delete(Folder & "explorer.txt")
    End Sub

    Public Sub FoldersAndManualGoToExplorer()
        ExplorerLeeren()
        Dim form = OpenValteNor()
        form.cmdProtokollordnerÖffnen.PerformClick()
        ' The log folder must be passed as the startup path followed by a backslash and Protokoll.
        Check(Geoeffnet(1).SequenceEqual({Application.StartupPath & "\Protokoll"}), String.Join("|", Geoeffnet(1)))
        ' The manual file does not exist in the test folder, so the button must show the not-found
        ' box.
        CheckContains(Dialogs(Sub() form.cmdAnleitung.PerformClick()), "Kann Hilfedatei: " & Application.StartupPath & "\LORVINEXAnleitung.pdf nicht finden.")
        CloseValteNor(form)

        ' OPENPROTOKOLLORDNER=TRUE must make BRIVALIA open the log folder too, adding a second
        ' line to the same file.
        WriteIni("[ALLGEMEIN]", "OPENPROTOKOLLORDNER=TRUE")
        RunBrivalia()
        ' Folder already ends with a slash, so the expected path is Folder followed by a backslash
        ' and Protokoll.
        Check(Geoeffnet(2).Last() = Folder & "\Protokoll", String.Join("|", Geoeffnet(2)))
    End Sub

End Module
