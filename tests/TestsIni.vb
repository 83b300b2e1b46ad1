Imports System.IO

''' <summary>LORVINEX.ini through the kernel32 stand-in: ValteNor saves and loads it, BRIVALIA reads it.</summary>
Module TestsIni

    Public Sub ValteNorSavesOnCloseAndLoadsOnStart()
        ' No ini exists yet, and closing the form is what writes it.
        Dim form = OpenValteNor()
        form.txtBPAnmeldename.Text = "Admin"
        form.txtBPKennwort.Text = "geheim"
        form.txtBPMandant.Text = "MUSTER"
        form.txtSMTPAuthPassword.Text = "Pässwort"
        ' Non-ASCII characters in the values check that the ini keeps them through saving and
        ' loading.
        form.txtSMTPEmpfaenger.Text = "büro@example.invalid"
        form.txtOrdnerAZ.Text = "/daten/Ämazon"
        form.chkEmailNotice_Hard_Error.Checked = True
        CloseValteNor(form)

        Dim text = File.ReadAllText(IniPfad)
        CheckContains(text, "ANMELDENAME=Admin")
        CheckContains(text, "AZ=/daten/Ämazon")
        CheckContains(text, "ERRORMAIL=True")
        ' With CR LF line ends, an empty password would show as KENNWORT= followed directly by CR,
        ' so this also checks that the key holds a value.
        Check(Not text.Contains("geheim") AndAlso Not text.Contains("Pässwort") AndAlso Not text.Contains("KENNWORT=" & vbCr), "passwords not encrypted: " & text)

        form = OpenValteNor()
        ' Loading must turn the stored encrypted passwords back into the typed text.
        Check(form.txtBPAnmeldename.Text = "Admin" AndAlso form.txtBPKennwort.Text = "geheim" AndAlso form.txtBPMandant.Text = "MUSTER", "login not loaded")
        Check(form.txtSMTPAuthPassword.Text = "Pässwort" AndAlso form.txtSMTPEmpfaenger.Text = "büro@example.invalid", "mail not loaded")
        Check(form.txtOrdnerAZ.Text = "/daten/Ämazon" AndAlso form.chkEmailNotice_Hard_Error.Checked, "folder or ERRORMAIL not loaded")
        ' The port and archive folder were never set, so they must load as the defaults 25 and
        ' C:\.
        Check(form.txtSMTPPort.Text = "25" AndAlso form.txtOrdnerArchiv.Text = "C:\", "defaults of missing keys")
        CloseValteNor(form)
    End Sub

    Public Sub BookingTypesGoFromIniToGridAndBack()
        ' Keys 0, 5 and 7 leave gaps, and the value under 7 has no comma, so it must be rejected
        ' and logged.
        WriteIni("[BUCHUNGSTYP]", "0=Principal,8400,VKPreis", "5=Commission,4970", "7=KeinKomma")
        Dim form = OpenValteNor()
        Dim rows = form.DGVBuchungstypen.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & "|" & r.Cells(1).Value & "|" & Convert.ToString(r.Cells(2).Value)).ToList()
        ' Commission has no label part, so its third cell is empty, and the comma-less entry
        ' yields no row.
        Check(String.Join(";", rows) = "Principal|8400|VKPreis;Commission|4970|", String.Join(";", rows))
        CloseValteNor(form)

        CheckContains(Log("Admin_Protokoll"), "nicht das richtige Format mit Typ Komma Konto hat: KeinKomma")
        Dim ini As New ValteNor.mdlAllgemein_Mini.INIAccess
        Check(ini.INIRead(IniPfad, "BUCHUNGSTYP", "0") = "Principal,8400,VKPreis", "key 0")
        ' After closing, the two rows are rewritten under keys 0 and 1 in grid order, with a
        ' trailing comma for the empty label.
        Check(ini.INIRead(IniPfad, "BUCHUNGSTYP", "1") = "Commission,4970,", "key 1")
        For Each key In {"2", "5", "7", "30"}
            ' Expecting an empty string while passing the default leer demands that keys up to 30
            ' are written out empty, not left over from the old file.
            Check(ini.INIRead(IniPfad, "BUCHUNGSTYP", key, "leer") = "", "key " & key & " not cleared")
        Next

        ' More than 31 types, as an import adds them: all come back at the next start.
        form = OpenValteNor()
        ' Thirty-two more rows make 34 in all, beyond the keys 0 to 30 that the clearing above
        ' covers.
        For i = 2 To 33 : form.DGVBuchungstypen.Rows.Add("Typ" & i, "0", "") : Next
        CloseValteNor(form)
        form = OpenValteNor()
        ' Row index 33 is the last one added, so every row must be saved and reloaded.
        Check(form.DGVBuchungstypen.Rows.Count = 34 AndAlso CStr(form.DGVBuchungstypen.Rows(33).Cells(0).Value) = "Typ33", form.DGVBuchungstypen.Rows.Count & " types after restart")
        CloseValteNor(form)
    End Sub

    Public Sub BankNumberIsWrittenOnlyAfterTestWithNumericChoice()
        ' The stored bank number 3 must survive each save that is not allowed to write it.
        WriteIni("[BANK]", "BANKNUMMER=3")
        Dim form = OpenValteNor()
        Dim ini As New ValteNor.mdlAllgemein_Mini.INIAccess
        ' While the combo is disabled, IniSpeichern must leave BANKNUMMER alone.
        form.ComboHausbank.Text = "1 - Sparkasse"
        form.IniSpeichern()
        Check(ini.INIRead(IniPfad, "BANK", "BANKNUMMER") = "3", "written while the combo is disabled")
        form.ComboHausbank.Enabled = True
        ' A choice that does not start with digits must not be written either.
        form.ComboHausbank.Text = "A - Sparkasse"
        form.IniSpeichern()
        Check(ini.INIRead(IniPfad, "BANK", "BANKNUMMER") = "3", "written without a number")
        ' The digits before the dash are written, here the two of 12.
        form.ComboHausbank.Text = "12 - Sparkasse"
        form.IniSpeichern()
        Check(ini.INIRead(IniPfad, "BANK", "BANKNUMMER") = "12", "not written")
        CloseValteNor(form)
    End Sub

    Public Sub BrivaliaLogsMissingAmazonFolder()
        ' AZ names a folder that does not exist, so the run must log its path.
        WriteIni("[ORDNER]", "AZ=" & Arbeit & "/fehlt", "ARCHIV=" & Ordner("archiv"))
        CheckContains(RunBrivalia(), "Den Amazon Ordner: " & Arbeit & "/fehlt gibt es gar nicht.")
    End Sub

End Module
