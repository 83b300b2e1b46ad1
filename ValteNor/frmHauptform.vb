' Main settings window: it loads login, mail, folder and bank settings plus a table of booking
' types from an INI file beside the executable when it opens, and writes them back when it closes.
' The load handler also creates a log folder and a log file named with the start time, and the
' handlers write to it through the shared Protokoll object, so that setup must come before any of
' them runs. A login test fills the bank-account list from the client record and selects the entry
' whose number was stored earlier. The booking-type table is read from the INI and extended by
' scanning tab-separated settlement files in the chosen import folder for new amount descriptions,
' then saved again.
Imports BpNT
Imports Application = System.Windows.Forms.Application
Imports ValteNor.mdlBPNext_Mini

Public Class frmHauptform
#Region "Variables"
    ''' <summary>
    ''' Client data set created by the last successful login test; it is positioned on its first
    ''' record before its bank accounts are read.
    ''' </summary>
    Public BPMandant As AutoDataSet
    ''' <summary>
    ''' Bank accounts nested under the current client record, opened from BPMandant, so it depends
    ''' on BPMandant having been positioned first.
    ''' </summary>
    Public BPMandant_BnkVb As AutoDataSet
#End Region

#Region "vbForm"

    ''' <summary>
    ''' Settings and booking types are saved before the COM object is released, and the log is
    ''' closed last so it stays open through all earlier steps.
    ''' </summary>
    Private Sub frmHauptform_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        IniSpeichern()
        Buchungstypen_aus_DGV_in_ini_schreiben()
        BPAPP_ComObject_loeschen(True)
        Protokoll.Close()
    End Sub

    Private Sub frmHauptform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim INI As New INIAccess
        Dim ProgrammOrdner As String = ""
        Dim Protokollname As String
        Protokollname = "\Admin_Protokoll"
        
        ' Builds "V:" plus the assembly version and the last-write date of the running executable,
        ' formatted day.month.year.
        StatusLeiste_Version.Text = String.Format("V:{0}", My.Application.Info.Version.ToString) &
                                   " vom " & Format(FileDateTime(Application.ExecutablePath), "dd.MM.yyyy")
        
        'erst mal schauen, ob es den LOG Ordner gibt...
        ProgrammOrdner = Application.StartupPath
        ' A failed folder creation is swallowed, so the steps below still run against the path
        ' whether or not it exists.
        If Not (IO.Directory.Exists(ProgrammOrdner & "\Protokoll")) Then
            Try
                IO.Directory.CreateDirectory(ProgrammOrdner & "\Protokoll")
            Catch ex As Exception
            End Try
        End If
        ' Old log files are handled before this run's log file is created.
        DeleteFilesAfterXDays(ProgrammOrdner & "\Protokoll", 9, "TXT")

        ' Now.ToString depends on the current culture; a time such as 14:05:07 becomes 14-05-07
        ' after the replace below.
        Protokollname = Protokollname & " " & Now.ToString & ".txt"
        'Die folgenden Zeichen dürfen für Dateinamen nicht benutzt werden.
        Protokollname = Replace(Protokollname, ":", "-")
        ' The colon replace ran on the name alone, before the folder was prepended, so the colon
        ' of a drive letter in the startup path is kept.
        Protokoll = New Protokolldatei(ProgrammOrdner & "\Protokoll\" & Protokollname)
        Protokollfunktion = True
        Protokoll.WriteEntry("Das Programm wurde gestartet.", 999)
        'die INI Datei prüfen...

        Iniladen()
        ' Iniladen must run first because it fills txtOrdnerAZ and the other fields, and both
        ' methods read the same INI file.
        Buchungstypen_aus_Ini_in_DGV_einlesen()

        Meldung = "Die Lizenzdateien müssen im Ordner abgelegt werden, in dem die ausführende Datei abgelegt ist." & vbCrLf
        Meldung += "Für das Zahlungszuordnungsprogramm muss die Datei BRIVALIA.CS heissen."
        ' The label points to the executable's folder, which cmdLizenzordner_Click opens.
        lblLizenzinfo.Text = Meldung
    End Sub

#End Region

#Region "Button"

    Private Sub cmdProtokollordnerÖffnen_Click(sender As Object, e As EventArgs) Handles cmdProtokollordnerÖffnen.Click
        Dim stinfo As New ProcessStartInfo
        ' Folders go to Explorer by name: a folder handed to Process.Start alone reaches no shell
        ' under Mono.
        stinfo.FileName = "explorer.exe"
        ' The path is wrapped in quotes so a folder name with spaces reaches Explorer as one
        ' argument.
        stinfo.Arguments = """" & Application.StartupPath & "\Protokoll" & """"
        stinfo.WindowStyle = ProcessWindowStyle.Normal
        Process.Start(stinfo)
    End Sub

    ''' <summary>
    ''' Logs in with the entered credentials, marks the four login fields green or pink, and on
    ''' success lists the client's bank accounts and tries to select the one whose number was loaded
    ''' from the INI.
    ''' </summary>
    Private Sub cmdBPTest_Click(sender As Object, e As EventArgs) Handles cmdBPTest.Click
        Dim erg As String = ""
        Dim AutoAuswahl As String = ""
        Dim boolHausbankgefunden As Boolean = False
        Me.Cursor = Cursors.WaitCursor
        ' Saving before the login attempt keeps the typed credentials in the INI even if the login
        ' fails.
        IniSpeichern()
        ' BPInitialisieren returns "OK" on success, and any other text is treated as the error
        ' message to show and log.
        erg = BPInitialisieren(txtBPAnmeldename.Text, txtBPKennwort.Text, txtBPMandant.Text, txtBPFirmenname.Text, "NEXT")
        If erg <> "OK" Then
            MessageBox.Show(erg, "FEHLER BEI DER ANMELDUNG", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, 0, False)
            Protokoll.WriteErrorEntry("Fehler beim BPInitialisieren!" & vbCrLf & erg)
            txtBPMandant.BackColor = Color.LightPink
            txtBPFirmenname.BackColor = Color.LightPink
            txtBPKennwort.BackColor = Color.LightPink
            txtBPAnmeldename.BackColor = Color.LightPink
        Else
            txtBPMandant.BackColor = Color.LightGreen
            txtBPFirmenname.BackColor = Color.LightGreen
            txtBPKennwort.BackColor = Color.LightGreen
            txtBPAnmeldename.BackColor = Color.LightGreen

            'Mandantendaten einlesen
            AutoAuswahl = ComboHausbank.Text.Trim

            Try
                BPMandant = BPApp.DataSetInfos("Mandant").CreateDataSet
            Catch ex As Exception
                Meldung = "Fehler beim Versuch die Tabelle Mandant zu initialisieren." & vbCrLf
                Meldung += ex.Message
                Protokoll.WriteEntry("BPMandant_Initialisieren: " & Meldung, 999)
                MsgBox(Meldung, vbCritical, "Fehler beim Zugriff auf " & BPProgrammversion & "")
                ' Jumping to Ende skips the bank listing but still resets the cursor, and the
                ' combo keeps its previous items and state.
                GoTo Ende
            End Try
            BPMandant.First()

            Try
                BPMandant_BnkVb = BPMandant.NestedDataSets("BnkVb")
            Catch ex As Exception
                Meldung = "Fehler beim Versuch die Tabelle BnkVb (Mandant - Bankverbindungen) zu initialisieren." & vbCrLf
                Meldung += ex.Message
                Protokoll.WriteEntry("BPMandant_BnkVb_Initialisieren: " & Meldung, 999)
                MsgBox(Meldung, vbCritical, "Fehler beim Zugriff auf " & BPProgrammversion)
                GoTo Ende
            End Try
            BPMandant_BnkVb.First()

            'jetzt die Bankverbindungen aufzählen...
            ' A repeated test lists them anew.
            Me.ComboHausbank.Items.Clear()

            ' Each entry becomes "Nr - BkKuBez". A null field becomes an empty string, so an entry
            ' can read "3 - ".
            While BPMandant_BnkVb.Eof = False
                erg = StringNOTDBNull(BPMandant_BnkVb.Fields("Nr").Text, "") & " - " & StringNOTDBNull(BPMandant_BnkVb.Fields("BkKuBez").Text, "")
                Me.ComboHausbank.Items.Add(erg)
                BPMandant_BnkVb.Next()
            End While

            If (AutoAuswahl.Contains("-") = False And AutoAuswahl.Length > 0) Then
                'in der ComboBox wird nach der hier übergebenen Bankverbindung gesucht und der gefundene Eintrag ausgewählt.
                For index As Integer = 0 To ComboHausbank.Items.Count - 1
                    ' Takes the text before the first dash and trims it. For the entry "3 -
                    ' Hausbank", InStr returns 3, Left keeps "3 ", and Trim gives "3", which
                    ' matches a stored number of "3". An entry without a dash makes InStr return
                    ' 0, so Left gets -1.
                    If Trim(Strings.Left(ComboHausbank.Items(index).ToString, InStr(ComboHausbank.Items(index).ToString, "-") - 1)) = AutoAuswahl Then
                        ComboHausbank.SelectedIndex = index
                        boolHausbankgefunden = True
                        Exit For
                    End If
                Next
            End If

            If boolHausbankgefunden = True Then ComboHausbank.BackColor = Color.LightGreen Else ComboHausbank.BackColor = Color.LightPink
            ' Enabling the combo also allows IniSpeichern to store the selected bank number.
            ComboHausbank.Enabled = True

Ende:
        End If

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Fetches the customer data and shows its company name in a box that the user cannot edit, so
    ''' the name can only come from this lookup.
    ''' </summary>
    Private Sub cmdBPFirmenname_Click(sender As Object, e As EventArgs) Handles cmdBPFirmenname.Click

        Me.Cursor = Cursors.WaitCursor
        Dim erg As String = ""
        erg = BPgetKundendaten()
        ' The cursor is reset before the error box so it does not stay busy while the message is
        ' open.
        If erg <> "OK" Then
            Me.Cursor = Cursors.Default
            MessageBox.Show(erg, "FEHLER", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, 0, False)
            Exit Sub
        End If

        ' The box is enabled only for the assignment and disabled again right after.
        txtBPFirmenname.Enabled = True
        txtBPFirmenname.Text = BPKundendaten.Firmenname
        txtBPFirmenname.Enabled = False
        Me.Cursor = Cursors.Default

    End Sub

#End Region

#Region "INI"

    ''' <summary>
    ''' Writes LORVINEX.ini next to the executable. Both passwords go through Text_Verschluesseln, and
    ''' Iniladen reverses this with Text_Entschluesseln. The key string must be the same in both
    ''' places, or the stored passwords can't be read back.
    ''' </summary>
    Sub IniSpeichern()
        Dim ini As New INIAccess
        Dim IniPath As String = ""
        Dim erg As String = ""

        IniPath = Application.StartupPath & "\LORVINEX.ini"
        ini.INIWrite(IniPath, "BPANMELDUNG", "ANMELDENAME", txtBPAnmeldename.Text.Trim)
        erg = txtBPKennwort.Text.Trim
        erg = Text_Verschluesseln("<TEXT_SCHLUESSEL>", erg)
        ini.INIWrite(IniPath, "BPANMELDUNG", "KENNWORT", erg)
        ini.INIWrite(IniPath, "BPANMELDUNG", "MANDANT", txtBPMandant.Text.Trim)
        ini.INIWrite(IniPath, "BPANMELDUNG", "FIRMENNAME", txtBPFirmenname.Text.Trim)

        ini.INIWrite(IniPath, "MAIL", "SERVER", txtSMTPServer.Text.Trim)
        ini.INIWrite(IniPath, "MAIL", "ABSENDER", txtSMTPAbsender.Text.Trim)
        erg = txtSMTPAuthPassword.Text.Trim
        erg = Text_Verschluesseln("<TEXT_SCHLUESSEL>", erg)
        ini.INIWrite(IniPath, "MAIL", "AUTHPASSWORD", erg)
        ini.INIWrite(IniPath, "MAIL", "AUTHUSERNAME", txtSMTPAuthUserName.Text.Trim)
        ini.INIWrite(IniPath, "MAIL", "EMPFAENGER", txtSMTPEmpfaenger.Text.Trim)
        ini.INIWrite(IniPath, "MAIL", "PORT", txtSMTPPort.Text.Trim)
        ini.INIWrite(IniPath, "MAIL", "ERRORMAIL", chkEmailNotice_Hard_Error.Checked.ToString)
        ini.INIWrite(IniPath, "ORDNER", "ARCHIV", txtOrdnerArchiv.Text)
        ini.INIWrite(IniPath, "ORDNER", "AZ", txtOrdnerAZ.Text)
        ' The bank number is stored only while the combo is enabled and its text has a dash. For
        ' "12 - Sparkasse" the part before the dash, trimmed, is "12" and is written. A
        ' non-numeric prefix leaves the old INI value in place.
        If ComboHausbank.Enabled = True AndAlso InStr(ComboHausbank.Text, "-") > 0 Then
            erg = Strings.Left(ComboHausbank.Text, InStr(ComboHausbank.Text, "-") - 1).Trim
            If IsNumeric(erg) Then ini.INIWrite(IniPath, "BANK", "BANKNUMMER", erg)
        End If
        ' Boolean.ToString writes "True" or "False", which Iniladen compares in upper case against
        ' "TRUE".
        ini.INIWrite(IniPath, "ALLGEMEIN", "OPENPROTOKOLLORDNER", chkOpenProtokollordner.Checked.ToString)

    End Sub

    ''' <summary>
    ''' Fills every settings field from the same INI path that IniSpeichern writes. A missing key
    ''' yields the angle-bracket placeholder given as the default, and a missing password yields an
    ''' empty string before decryption.
    ''' </summary>
    Sub Iniladen()
        Dim ini As New INIAccess
        Dim IniPath As String = "", erg As String = ""

        IniPath = Application.StartupPath & "\LORVINEX.ini"
        txtBPAnmeldename.Text = ini.INIRead(IniPath, "BPANMELDUNG", "ANMELDENAME", "<ANMELDENAME>")
        erg = ini.INIRead(IniPath, "BPANMELDUNG", "KENNWORT", "")
        erg = Text_Entschluesseln("<TEXT_SCHLUESSEL>", erg, True)
        txtBPKennwort.Text = erg
        txtBPMandant.Text = ini.INIRead(IniPath, "BPANMELDUNG", "MANDANT", "<MANDANT>")
        txtBPFirmenname.Text = ini.INIRead(IniPath, "BPANMELDUNG", "FIRMENNAME", "<FIRMENNAME>")

        txtSMTPServer.Text = ini.INIRead(IniPath, "MAIL", "SERVER", "<MAILSERVERADRESSE>")
        txtSMTPAbsender.Text = ini.INIRead(IniPath, "MAIL", "ABSENDER", "<ABSENDER>")
        erg = ini.INIRead(IniPath, "MAIL", "AUTHPASSWORD", "")
        erg = Text_Entschluesseln("<TEXT_SCHLUESSEL>", erg, True)
        txtSMTPAuthPassword.Text = erg
        txtSMTPAuthUserName.Text = ini.INIRead(IniPath, "MAIL", "AUTHUSERNAME", "<BENUTZER>")
        txtSMTPEmpfaenger.Text = ini.INIRead(IniPath, "MAIL", "EMPFAENGER", "<EMPFÄNGER>")
        txtSMTPPort.Text = ini.INIRead(IniPath, "MAIL", "PORT", "25")
        erg = ini.INIRead(IniPath, "MAIL", "ERRORMAIL", "FALSE")
        ' Any value other than "true", in any case and with surrounding spaces allowed, unchecks
        ' the box.
        If erg.Trim.ToUpper = "TRUE" Then chkEmailNotice_Hard_Error.Checked = True Else chkEmailNotice_Hard_Error.Checked = False
        txtOrdnerArchiv.Text = ini.INIRead(IniPath, "ORDNER", "ARCHIV", "C:\")
        txtOrdnerAZ.Text = ini.INIRead(IniPath, "ORDNER", "AZ", "C:\")
        'Nur, wenn die Bankdaten eingelesen sind
        ComboHausbank.Text = ini.INIRead(IniPath, "BANK", "BANKNUMMER", "-----")
        erg = ini.INIRead(IniPath, "ALLGEMEIN", "OPENPROTOKOLLORDNER", "FALSE")
        If erg.Trim.ToUpper = "TRUE" Then chkOpenProtokollordner.Checked = True Else chkOpenProtokollordner.Checked = False
    End Sub

#End Region

#Region "Button"

    ''' <summary>
    ''' Lets the user pick an existing folder for the settlement import files. Cancelling leaves the
    ''' text unchanged.
    ''' </summary>
    Private Sub cmdOrdnerAZ_Click(sender As Object, e As EventArgs) Handles cmdOrdnerAZ.Click
        Dim fbDialog As New FolderBrowserDialog

        Cursor.Current = Cursors.WaitCursor
        fbDialog.ShowNewFolderButton = False
        If Len(txtOrdnerAZ.Text) > 0 Then
            Try
                ' An invalid stored path is ignored and the dialog opens at its default location.
                fbDialog.SelectedPath = txtOrdnerAZ.Text
            Catch ex As Exception
            End Try
        End If
        Cursor.Current = Cursors.Default
        If fbDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtOrdnerAZ.Text = fbDialog.SelectedPath
        End If
        ' The dialog is disposed explicitly because it was created in this handler and is not
        ' owned by the form.
        fbDialog.Dispose()
    End Sub

    ''' <summary>
    ''' Same flow as cmdOrdnerAZ_Click, but for the archive folder.
    ''' </summary>
    Private Sub cmdOrdnerArchiv_Click(sender As Object, e As EventArgs) Handles cmdOrdnerArchiv.Click
        Dim fbDialog As New FolderBrowserDialog

        Cursor.Current = Cursors.WaitCursor
        fbDialog.ShowNewFolderButton = False
        If Len(txtOrdnerArchiv.Text) > 0 Then
            Try
                fbDialog.SelectedPath = txtOrdnerArchiv.Text
            Catch ex As Exception
            End Try
        End If
        Cursor.Current = Cursors.Default
        If fbDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtOrdnerArchiv.Text = fbDialog.SelectedPath
        End If
        fbDialog.Dispose()
    End Sub

    ''' <summary>
    ''' The module-level Updatecheck settings are set before the update form is created, so the form
    ''' is shown with a full-release check, no beta check and non-silent mode.
    ''' </summary>
    Private Sub cmdUpdateCheck_Click(sender As Object, e As EventArgs) Handles cmdUpdateCheck.Click
        Updatecheck.CheckforBeta = False
        Updatecheck.CheckforFull = True

        Updatecheck.URL_PHP_FULL = "http://www.updates.example/Dateien/V5/LORVINEX/LORVINEX.PHP"
        Updatecheck.CurrentFullVersion = InterneProgrammVersionNummerKurz
        Updatecheck.ChangeURLPath = "http://www.updates.example/Dateien/V5/LORVINEX/LORVINEXChange.txt"
        Updatecheck.Silent = False

        Dim ErgDlg As DialogResult
        Dim UpdateForm As FrmCheckforUpdates
        UpdateForm = New FrmCheckforUpdates
        UpdateForm.WindowState = FormWindowState.Normal
        ErgDlg = UpdateForm.ShowDialog(Me)
        ' Abort and every other result both end the handler; no further action follows the dialog.
        If ErgDlg = Windows.Forms.DialogResult.Abort Then
            Exit Sub
        End If
    End Sub

    Private Sub cmdInfo_Click(sender As Object, e As EventArgs) Handles cmdInfo.Click
        Meldung = "Programm für die Zuweisung der Amazon Zahlungen." & vbCrLf
        Meldung += "Copyright 2018 - Musterfirma GmbH"
        MessageBox.Show(Meldung, "INFO", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, 0, False)
    End Sub

    ''' <summary>
    ''' Limits typing in the combo to text that is the start of a listed entry. FindString matches a
    ''' prefix without regard to case, so with items "3 - Hausbank" and "12 - Spar", typing "1" is
    ''' accepted and typing "5" first is rejected.
    ''' </summary>
    Private Sub ComboHausbank_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboHausbank.KeyPress
        ' Backspace always passes so the user can shorten the text even when no entry matches.
        If e.KeyChar = ControlChars.Back Then
            Exit Sub
        End If
        Dim searchText As String = ComboHausbank.Text
        ' Fügt den KeyChar hinzu, nachdem der Text durch das Löschen abgeschnitten wurde.  
        Dim selText As String = searchText.Substring(0, ComboHausbank.SelectionStart)
        Dim s As String = selText & e.KeyChar
        Dim i As Integer = ComboHausbank.FindString(s)
        ' Lässt keine Eingabe zu, wenn keine Übereinstimmung mit der Eingabe gefunden wird.  
        If i = -1 Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Any selection turns the combo green, including the one that cmdBPTest_Click makes by setting
    ''' SelectedIndex.
    ''' </summary>
    Private Sub ComboHausbank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboHausbank.SelectedIndexChanged
        ComboHausbank.BackColor = Color.LightGreen
    End Sub

    ''' <summary>
    ''' Recipient, port and sender must be filled in, but the server name is not checked; a port
    ''' that is not a number is taken as 25. The settings are saved before sending, so what was
    ''' tested is also what ends up in the INI.
    ''' </summary>
    Private Sub cmdSMTPTest_Click(sender As Object, e As EventArgs) Handles cmdSMTPTest.Click
        Dim erg As String = ""

        'alle müssen gefüllt sein...
        If txtSMTPEmpfaenger.Text.Trim = "" Then
            Meldung = "Kein Empfänger angegeben."
            Protokoll.WriteEntryProcedure(Meldung, 999)
            MessageBox.Show(Meldung, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        If txtSMTPPort.Text.Trim = "" Then
            Meldung = "Kein SMTP Port angegeben. Der Standard Port ist 25"
            Protokoll.WriteEntryProcedure(Meldung, 999)
            MessageBox.Show(Meldung, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        If txtSMTPAbsender.Text.Trim = "" Then
            Meldung = "Kein Absender angegeben."
            Protokoll.WriteEntryProcedure(Meldung, 999)
            MessageBox.Show(Meldung, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' Saving before sending means the INI holds what was just tried, even if the send fails.
        IniSpeichern()
        Cursor = Cursors.WaitCursor
        ' Subject and body are the same test text. Whatever result text the send returns is logged
        ' and shown, whether it reports success or an error.
        erg = SendSMTPeMail(txtSMTPEmpfaenger.Text, txtSMTPAbsender.Text, "Testnachricht von ValteNor", "Testnachricht von ValteNor", txtSMTPServer.Text, 1, Nothing, txtSMTPAuthUserName.Text, txtSMTPAuthPassword.Text, IntegerNotDBNull(txtSMTPPort.Text, 25), "")
        Cursor = Cursors.Default
        Protokoll.WriteEntryProcedure(erg, 999)
        MessageBox.Show(erg, "Mailversand...", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

    End Sub

    ''' <summary>
    ''' Opens the import folder in Explorer. The path is quoted so spaces in it are kept.
    ''' </summary>
    Private Sub cmdOrdnerAZOpen_Click(sender As Object, e As EventArgs) Handles cmdOrdnerAZOpen.Click
        Dim stinfo As New ProcessStartInfo
        stinfo.FileName = "explorer.exe"
        stinfo.Arguments = """" & txtOrdnerAZ.Text & """"
        stinfo.WindowStyle = ProcessWindowStyle.Normal
        Process.Start(stinfo)
    End Sub

    ''' <summary>
    ''' Opens the archive folder in Explorer, quoted the same way as the import folder.
    ''' </summary>
    Private Sub cmdOrdnerArchivOpen_Click(sender As Object, e As EventArgs) Handles cmdOrdnerArchivOpen.Click
        Dim stinfo As New ProcessStartInfo
        stinfo.FileName = "explorer.exe"
        stinfo.Arguments = """" & txtOrdnerArchiv.Text & """"
        stinfo.WindowStyle = ProcessWindowStyle.Normal
        Process.Start(stinfo)
    End Sub

#End Region

#Region "AZ Buchungstypen"

    ''' <summary>
    ''' Reads keys 0 to 30 of section BUCHUNGSTYP, and from key 31 on the keys up to the first
    ''' empty one, as Buchungstypen_aus_DGV_in_ini_schreiben writes them. Each value is
    ''' "Typ,Konto[,Beschreibung]". Empty keys up to 30 are skipped, and values without a comma
    ''' are logged and skipped.
    ''' </summary>
    Sub Buchungstypen_aus_Ini_in_DGV_einlesen()
        Dim ini As New INIAccess
        Dim IniPath As String = "", erg As String = ""
        Dim AZBuchungstyp As String()

        IniPath = Application.StartupPath & "\LORVINEX.ini"
        ' Clearing first makes a reload replace the grid contents instead of adding to them.
        DGVBuchungstypen.Rows.Clear()
        For Index As Integer = 0 To Integer.MaxValue - 1
            erg = ini.INIRead(IniPath, "BUCHUNGSTYP", Index.ToString, "").Trim
            ' Because empty keys up to 30 are passed over, gaps in the low range are tolerated.
            ' Above 30 the first gap ends the read, which is why the writer always clears the key
            ' just after the last row.
            If erg = "" AndAlso Index > 30 Then Exit For
            If erg = "" Then Continue For 'nur weitermachen, wenn nicht leer
            If InStr(erg, ",") = 0 Then
                Protokoll.WriteErrorEntry("Es wurde ein Buchungstyp eingelesen, der nicht das richtige Format mit Typ Komma Konto hat: " & erg & " dieser Buchungstyp wird übersprungen.")
                Continue For
            End If
            ' "principal,4400,VKPreis" splits into three parts. "principal,4400" gives only two,
            ' so reading part 2 throws and the Catch adds the row with two cells instead. Extra
            ' commas produce more parts, and those parts are ignored.
            AZBuchungstyp = erg.Split(CChar(","))
            Try
                DGVBuchungstypen.Rows.Add(New Object() {AZBuchungstyp(0), AZBuchungstyp(1), AZBuchungstyp(2)})
            Catch ex As Exception
                DGVBuchungstypen.Rows.Add(New Object() {AZBuchungstyp(0), AZBuchungstyp(1)})
            End Try
        Next

        ' The type name column is read-only and sortable, while the account and description
        ' columns stay editable. These column settings are applied again on every reload.
        DGVBuchungstypen.Columns(0).ReadOnly = True
        DGVBuchungstypen.Columns(0).SortMode = DataGridViewColumnSortMode.Automatic
        DGVBuchungstypen.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        DGVBuchungstypen.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        DGVBuchungstypen.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

    End Sub

    ''' <summary>
    ''' Keys 0 to 31, or up to the key after the last row, are cleared first, so fewer rows than
    ''' before leave no stale entries behind, and the reader stops after the last row.
    ''' </summary>
    Sub Buchungstypen_aus_DGV_in_ini_schreiben()
        Dim ini As New INIAccess
        Dim IniPath As String = "", erg As String = ""
        Dim Index As Integer = 0
        Dim A1 As String = "", A2 As String = "", A3 As String = ""

        IniPath = Application.StartupPath & "\LORVINEX.ini"
        Index = 0
        ' Rows plus one keys are cleared; with 40 rows, keys 0 to 40 are emptied and 0 to 39 are
        ' rewritten, so key 40 stays empty and ends the read.
        For Index = 0 To Math.Max(31, DGVBuchungstypen.Rows.Count)
            ini.INIWrite(IniPath, "BUCHUNGSTYP", Index.ToString, "")
        Next
        For Index = 0 To DGVBuchungstypen.Rows.Count - 1
            A1 = DGVBuchungstypen.Rows(Index).Cells(0).Value.ToString.Trim
            A2 = DGVBuchungstypen.Rows(Index).Cells(1).Value.ToString.Trim
            ' Convert.ToString turns a null description into an empty string. An empty account is
            ' stored as "0", so every written value has two commas.
            A3 = Convert.ToString(DGVBuchungstypen.Rows(Index).Cells(2).Value).Trim
            If A2 = "" Then A2 = "0"
            ini.INIWrite(IniPath, "BUCHUNGSTYP", Index.ToString, A1 & "," & A2 & "," & A3)
        Next

    End Sub

    ''' <summary>
    ''' Scans all settlement files in the import folder for amount-description values that are not
    ''' yet in the grid. Each new value is added with account "0" and, for a few known types, a
    ''' German description, and the grid is saved to the INI at the end.
    ''' </summary>
    Private Sub cmdAZBuchungstypen_Click(sender As Object, e As EventArgs) Handles cmdAZBuchungstypen.Click

        Dim dTable As New DataTable()
        Dim d As String = "", ID As Integer = 0, boolVorhanden As Boolean = False, Buchungsart As String = ""
        Dim AmazonSettlmentFiles As New ArrayList
        Dim dVorhandeneBuchungstypen As List(Of String)
        Dim NeueBeschreibung As String
        Dim ImportDateinummer As Integer = 0 'Hier wird mit hochgezählt werden, welche Datei in Bearbeitung ist.

        dVorhandeneBuchungstypen = New List(Of String)
        dVorhandeneBuchungstypen.Clear()

        NeueBeschreibung = ""
        ImportDateinummer = 0

        Cursor.Current = Cursors.WaitCursor
        'Es dürfen mehrere Dateien geprüft werden.
        If GetAllFilenamesInPath(txtOrdnerAZ.Text, "*settlement*.txt", AmazonSettlmentFiles, True) = False Then
            'Fehlermeldung anzeigen, wenn keine Dateien vorhanden (ansonsten geschieht nichts)
            Cursor.Current = Cursors.Default
            Meldung = "Es konnten keine Importdateien (*.TXT) im Amazon Ordner: " & txtOrdnerAZ.Text & " gefunden werden. Die Verarbeitung wird beendet."
            MessageBox.Show(Meldung, "nichts gefunden", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, 0, False)
            Protokoll.WriteEntry(Meldung, 999)
            Exit Sub
        End If
        ' A search that succeeds can still return no file names, so an empty list is checked
        ' separately.
        If AmazonSettlmentFiles.Count = 0 Then 'es konnten keine Settlmentdateien gefunden werden - ENDE
            'Fehlermeldung anzeigen, wenn keine Dateien vorhanden (ansonsten geschieht nichts)
            Cursor.Current = Cursors.Default
            Meldung = ("Es konnten keine Importdateien (*settlement*.TXT) im Amazon Ordner: " & vbCrLf & txtOrdnerAZ.Text & vbCrLf & "gefunden werden. Die Verarbeitung wird beendet.")
            MessageBox.Show(Meldung, "nichts gefunden", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, 0, False)
            Protokoll.WriteEntry(Meldung, 999)
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        PBarFortschritt.Minimum = 0
        ' The bar maximum equals the file count; it advances once per file at Weitermachen,
        ' including files that were skipped.
        PBarFortschritt.Maximum = UBound(AmazonSettlmentFiles.ToArray) + 1
        PBarFortschritt.Value = 0
        PBarFortschritt.Visible = True

        For ImportDateiIndex As Integer = 0 To UBound(AmazonSettlmentFiles.ToArray)
            d = AmazonSettlmentFiles(ImportDateiIndex).ToString
            'Damit die Datei eingelesen werden kann, muss sie im CSV Format vorliegen.
            'Das Format ist Tabstop getrennt - also sicherstellen, dass es auch die richtige Datei ist - anhand des Namens
            If Not d.ToLower.Contains("settlement") Then
                Protokoll.WriteEntry("Der Dateiname: " & d & " passt nicht zum Filter auf settlement...", 999)
                GoTo Weitermachen
            End If
            'wenn ja, dann prüfen, ob sie vorhanden ist
            If Not IO.File.Exists(d) Then
                Meldung = "Dateieinlesen: Die Datei: " & vbCrLf & d & vbCrLf & "existiert nicht, obwohl es die hätte geben sollen..."
                Protokoll.WriteEntry(Meldung, 999)
                GoTo Weitermachen
            End If
            Protokoll.WriteEntry("Dateiname: " & d & " wird geprüft.", 999)
            'Datei einlesen...
            dTable = New DataTable
            dTable = CSV_to_DataTable(d, CChar(vbTab), 0, 2)

            'Prüfen, ob die Datei das richtige Format hat - sie muss eine Spalte Settlement-Id haben.
            If IsNothing(dTable) Then GoTo Weitermachen
            If dTable.Rows.Count = 0 Then
                Meldung = "Diese Datei hat keine Zeilen"
                Protokoll.WriteEntry(Meldung, 999)
                dTable.Dispose()
                GoTo Weitermachen
            End If
            ' Only the first column name is checked, in lower case, so "Settlement-Id" is accepted
            ' too.
            If dTable.Columns(0).ColumnName.ToLower <> "settlement-id" Then
                Meldung = "Es scheint so, dass die geöffnete Datei keine Settlement Datei ist - die erste Spalte hat nicht den Name: settlement-id"
                Protokoll.WriteEntry(Meldung, 999)
                dTable.Dispose()
                GoTo Weitermachen
            End If

            'Hier sollen die unterschiedlichen Buchungstypen ausgelesen werden...
            'Prüfen, ob die Datei eine Spalte amount-description hat
            boolVorhanden = False
            For Each column As DataColumn In dTable.Columns
                If column.ColumnName.ToLower = "amount-description" Then boolVorhanden = True : Exit For
            Next
            If boolVorhanden = False Then
                'Es ist wirklich keine Transaktionsliste, also können wir wieter machen.
                Meldung = "Die angegebene Datei ist zwar eine Amazon Datei für die Zahlungsübersicht, aber nicht die, die das AZZ Programm benötigt. Die Datei wird übersprungen."
                Protokoll.WriteEntryProcedure(Meldung, 999)
                dTable.Dispose()
                GoTo Weitermachen
            End If

            'jetzt alle Zeilen abarbeiten...

            For Each dRow As DataRow In dTable.Rows
                Buchungsart = ""
                Try
                    Buchungsart = dRow("amount-description").ToString.Trim
                Catch ex As Exception
                End Try

                If Buchungsart = "" Then GoTo NeueZeile
                boolVorhanden = False
                ' The list caches lower-case types already found in the grid so the grid is not
                ' rescanned for every row. A type added below is not cached, but its next
                ' occurrence finds the new grid row and caches it then, so no type is added twice
                ' in any letter case.
                If (dVorhandeneBuchungstypen.Contains(Buchungsart.ToLower) = False) Then
                    'neuen Buchungstyp den vorhandenen anfügen
                    'hier schauen, in der DGV Buchungstypen (Tabelle)
                    For ID = 0 To DGVBuchungstypen.Rows.Count - 1
                        If DGVBuchungstypen.Rows(ID).Cells(0).Value.ToString.Trim.ToLower = Buchungsart.ToLower Then
                            dVorhandeneBuchungstypen.Add(Buchungsart.ToLower)
                            boolVorhanden = True : Exit For
                        End If
                    Next
                Else
                    'boolVorhanden=TRUE, OK
                    boolVorhanden = True
                End If
                If boolVorhanden Then GoTo NeueZeile

                'Schauen, ob es schon in der DGVBuchungstypen ist, wenn nicht, dann hinzufügen.
                NeueBeschreibung = ""
                ' Known types get a German default description. Any other type is added with an
                ' empty description for the user to fill in.
                If Buchungsart.ToLower = "principal" Then NeueBeschreibung = "VKPreis"
                If Buchungsart.ToLower = "fbaperunitfulfillmentfee" Then NeueBeschreibung = "FBA Gebühr"
                If Buchungsart.ToLower = "commission" Then NeueBeschreibung = "Provision"
                If Buchungsart.ToLower = "shipping" Then NeueBeschreibung = "Fracht"
                If Buchungsart.ToLower = "refundcommission" Then NeueBeschreibung = "Rückerstattung"
                If Buchungsart.ToLower = "shippinghb" Then NeueBeschreibung = "Frachterstattung"
                If Buchungsart.ToLower = "giftwrap" Then NeueBeschreibung = "Geschenkverpackung"
                If Buchungsart.ToLower = "giftwrapchargeback" Then NeueBeschreibung = "Geschenkverpackung Rückerstattung"
                If Buchungsart.ToLower = "subscription fee" Then NeueBeschreibung = "Abogebühr"

                ' New rows start with account "0", which is the value the writer also stores for
                ' an empty account.
                DGVBuchungstypen.Rows.Add(Buchungsart, "0", NeueBeschreibung)
NeueZeile:

            Next
Weitermachen:
            ImportDateinummer += 1
            PBarFortschritt.Value = ImportDateinummer
        Next ImportDateiIndex
        PBarFortschritt.Visible = False
        Cursor.Current = Cursors.Default
        'ENDE Einlesen der Datei
        Buchungstypen_aus_DGV_in_ini_schreiben()
        MessageBox.Show("Alles geprüft.")

        Cursor.Current = Cursors.Default
    End Sub

#End Region

#Region "Hilfe"

    Private Sub cmdAnleitung_Click(sender As Object, e As EventArgs) Handles cmdAnleitung.Click
        Dim HilfeDatei As String = System.Windows.Forms.Application.StartupPath & "\LORVINEXAnleitung.pdf"
        ' Checking first gives a clear message and a log entry instead of a silent failure from
        ' the launch below.
        If IO.File.Exists(HilfeDatei) = False Then
            Meldung = "Kann Hilfedatei: " & HilfeDatei & " nicht finden."
            Protokoll.WriteEntryProcedure(Meldung, 999)
            MsgBox(Meldung)
            Exit Sub
        End If
        ' Explorer opens the PDF with the program associated with .pdf. If that fails, the error
        ' is ignored.
        Try
            'wird unter Windows gestartet
            Process.Start("explorer.exe", """" & HilfeDatei & """")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the executable's folder, where the license files are expected to be placed.
    ''' </summary>
    Private Sub cmdLizenzordner_Click(sender As Object, e As EventArgs) Handles cmdLizenzordner.Click
        Dim stinfo As New ProcessStartInfo
        stinfo.FileName = "explorer.exe"
        stinfo.Arguments = """" & Application.StartupPath & """"
        stinfo.WindowStyle = ProcessWindowStyle.Normal
        Process.Start(stinfo)
    End Sub

#End Region

End Class
