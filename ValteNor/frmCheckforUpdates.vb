' On load, the form checks the update channels enabled in the shared Updatecheck structure through
' CheckForUpdate and, when a newer version is reported, downloads the change log. If the log
' starts with a link, that first line is split off as the download link, and the rest is cut at
' the marker for the current full version. In silent mode it only sets DialogResult to Yes or No
' and closes. Otherwise it shows the text and link. Updatecheck must be filled before the form
' opens, as UpdatesSuchen does.
Imports System.Net
Imports System.Text

Partial Public Class FrmCheckforUpdates

    ''' <summary>
    ''' The whole check runs synchronously inside Load, so the form is shown only at the end. Each
    ''' exit path disposes the WebClient and restores the cursor.
    ''' </summary>
    Private Sub FrmCheckforUpdates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        txtChange.Text = ""

        Dim web As New WebClient()
        Dim Result As String
        Dim BETA_Available As Boolean = False
        Dim Full_Available As Boolean = False

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        web.Encoding = Encoding.UTF8

        Result = ""
        '------------------------------------------------------------------
        'Updates prüfen
        '------------------------------------------------------------------
        Dim Downloadlink As String = ""

        ' With neither channel enabled, the form answers No without sending any request.
        If Updatecheck.CheckforBeta = False And Updatecheck.CheckforFull = False Then
            System.Windows.Forms.Cursor.Current = Cursors.Default
            Me.DialogResult = Windows.Forms.DialogResult.No
            web.Dispose()
            Me.Close()
            Return
        End If

        ' The beta check runs first. If it finds an update, the change log is loaded here, and the
        ' full check below reuses it.
        If Updatecheck.CheckforBeta = True AndAlso StringNOTDBNull(Updatecheck.URL_PHP_BETA, "") <> "" Then
            If CheckForUpdate(Updatecheck.URL_PHP_BETA, Updatecheck.CurrentBETAVersion) = False Then
                Result = "Keine neue BETA Version vorhanden."
            Else
                Try
                    Result = web.DownloadString(Updatecheck.ChangeURLPath)
                    BETA_Available = True
                Catch e_alt As Exception
                    Meldung = "Die Datei mit den aktuellen Versionsänderungen kann nicht geladen werden."
                    Meldung &= vbNewLine & e_alt.Message
                    Protokoll.WriteEntry("frmCheckForUpdates: " & Meldung, 999)
                    Result = Meldung
                    GoTo Abschluss
                End Try
            End If
        End If

        If Updatecheck.CheckforFull = True AndAlso StringNOTDBNull(Updatecheck.URL_PHP_FULL, "") <> "" Then
            If CheckForUpdate(Updatecheck.URL_PHP_FULL, Updatecheck.CurrentFullVersion) = False Then
                ' The "no new version" text is added only when the beta check found nothing. After
                ' a beta miss, both messages are joined on separate lines.
                If BETA_Available = False Then
                    Meldung = "Keine neue Programmversion vorhanden."
                    If Result.Length > 0 Then
                        Result &= vbNewLine
                    End If
                    Result &= Meldung
                End If
            Else
                ' Skips a second download when the beta branch already put the same change log
                ' into Result.
                If BETA_Available = False Then
                    Try
                        Result = web.DownloadString(Updatecheck.ChangeURLPath)
                    Catch e_alt As Exception
                        Meldung = "Die Datei mit den aktuellen Versionsänderungen kann nicht geladen werden."
                        Meldung &= vbNewLine & e_alt.Message
                        Protokoll.WriteEntry("frmCheckForUpdates: " & Meldung, 999)
                        Result = Meldung
                        GoTo Abschluss
                    End Try
                End If
                ' Set even when the download was skipped, so the silent result reflects the full
                ' check.
                Full_Available = True
            End If
        End If

        If Result.Length > 0 Then
            If Result.ToUpper.StartsWith("HTTP://") Or Result.ToUpper.StartsWith("HTTPS://") Then
                ' Without a CR, no link is split off and the whole text stays in Result.
                If InStr(Result, vbCr) > 0 Then
                    Try

                        Downloadlink = Strings.Left(Result, InStr(Result, vbCr) - 1)
                        If Strings.Left(Downloadlink, 1) <> "h" And Strings.Left(Downloadlink, 1) <> "H" And Downloadlink.Length > 1 Then
                            Downloadlink = Mid(Downloadlink, 2)
                        End If
                        Result = Mid(Result, InStr(Result, vbCr) + 1)
                        If Result.StartsWith(vbLf) Then
                            Result = Mid(Result, 2)
                        End If
                    Catch ex As Exception

                    End Try

                End If
            End If

            ' The marker is "V:" followed by the current full version, for example "V:1002".
            ' Entries before it are the newer changes.
            If InStr(Result, "V:" & Updatecheck.CurrentFullVersion.ToString) > 0 Then
                If Updatecheck.CheckforBeta = False Then
                    ' Without the beta channel, only the text before the marker is kept.
                    Result = Strings.Left(Result, InStr(Result, "V:" & Updatecheck.CurrentFullVersion.ToString) - 1)
                End If
                Result = "Eine neue Programmversion wurde gefunden." & vbNewLine & "--------------------------------------" & vbNewLine & Result
                Try
                    ' Cuts at the marker and also drops the one character before it. If the cut
                    ' above already removed the marker, InStr gives 0, Left receives -2 and
                    ' throws, and the empty Catch keeps the text as it is.
                    Result = Strings.Left(Result, InStr(Result, "V:" & Updatecheck.CurrentFullVersion.ToString) - 2)
                Catch ex As Exception

                End Try

            End If

        End If

' Also reached when a change log download fails; the text then shows that failure.
Abschluss:
        web.Dispose()
        System.Windows.Forms.Cursor.Current = Cursors.Default

        ' Silent mode only reports whether either channel found an update and never displays
        ' anything.
        If Updatecheck.Silent = True Then
            If BETA_Available = True Or Full_Available = True Then
                Me.DialogResult = Windows.Forms.DialogResult.Yes
            Else
                Me.DialogResult = Windows.Forms.DialogResult.No
            End If

            Me.Close()
            Return
        End If

        If Downloadlink.Length > 0 Then
            Me.llblDownloadlink.Text = Downloadlink
            ' Keeps the font family but sets the size to 9.
            Me.llblDownloadlink.Font = New System.Drawing.Font(Me.llblDownloadlink.Font.FontFamily.Name, 9)
        End If

        ' A multiline TextBox breaks lines only on CRLF, so LF line ends from the server are
        ' widened.
        Result = Result.Replace(vbLf, vbCrLf)
        Me.txtChange.Text = Result
        Me.Show()
        Me.BringToFront()

    End Sub

    Private Sub CmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' OK returns Yes whether or not an update was found.
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub LlblDownloadlink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llblDownloadlink.LinkClicked
        Try
            ' Hands the link text to Explorer, which opens it in the default browser; failures are
            ' logged and shown.
            Process.Start("explorer.exe", """" & Me.llblDownloadlink.Text & """")
            Me.BringToFront()
        Catch Ex As Exception
            Meldung = "Fehler beim Versuch die Webadresse im Standard-Browser zu öffnen." & vbNewLine & Ex.Message
            Protokoll.WriteEntry("frmCheckForUpdate: " & Meldung, 999)
            MessageBox.Show(Meldung, "FEHLER", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, 0, False)
        End Try
    End Sub
End Class
