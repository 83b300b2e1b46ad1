Imports System.IO
Imports System.Reflection

''' <summary>ValteNor's other controls and both programs' log folder.</summary>
Module TestsBedienung

    Public Sub BookingTypesFromAmazonFilesAreAddedOnceAndSaved()
        ' The ini starts with one type, lowercase commission under key 0, and the grid expected
        ' below keeps that row alone with no row added for the file's Commission, so the test
        ' demands a match that ignores case.
        WriteIni("[BUCHUNGSTYP]", "0=commission,4970,Provision")
        Dim az = Ordner("az")
        ' Tab-separated lines: a header, a line holding only the settlement id, then five entries
        ' in which Principal turns up twice but must become one row.
        File.WriteAllLines(Path.Combine(az, "a_settlement.txt"), {"settlement-id	order-id	amount-description	amount", "4711", "4711	1	Principal	9,99", "4711	1	Commission	-1,00", "4711	2	Principal	5,00", "4711	2	Shipping	3,00", "4711	2	Neuartig	1,00"})
        ' These two files lie one folder deeper; the first lacks an amount column, the second an
        ' amount-description column, and the expected grid holds none of their values, such as
        ' FalscheSpalte.
        File.WriteAllLines(Path.Combine(Ordner("az/alt"), "b_settlement.txt"), {"order-id	amount-description", "x", "1	FalscheSpalte"})
        File.WriteAllLines(Path.Combine(Ordner("az/alt"), "c_settlement.txt"), {"settlement-id	amount", "4711", "4711	1,00"})
        Dim form = OpenValteNor()
        form.txtOrdnerAZ.Text = az
        form.TCAmazon.SelectedTab = form.TPBuchungstypen
        CheckContains(Dialogs(Sub() form.cmdAZBuchungstypen.PerformClick()), "Alles geprüft.")
        ' Convert.ToString turns a third cell that is Nothing into an empty string, so a row
        ' without a label ends in a bare bar.
        Dim rows = form.DGVBuchungstypen.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & "|" & r.Cells(1).Value & "|" & Convert.ToString(r.Cells(2).Value))
        ' New types come in after the existing row with account 0, in the order they appear in the
        ' file; Principal and Shipping get the labels VKPreis and Fracht, and the unknown Neuartig
        ' gets none.
        Check(String.Join(";", rows) = "commission|4970|Provision;Principal|0|VKPreis;Shipping|0|Fracht;Neuartig|0|", String.Join(";", rows))
        Dim ini As New ValteNor.mdlAllgemein_Mini.INIAccess
        ' Key 3 is the fourth grid row, so finding Neuartig there shows the grid was written back
        ' under zero-based keys in grid order.
        Check(ini.INIRead(IniPfad, "BUCHUNGSTYP", "3") = "Neuartig,0,", "grid not saved")

        ' A folder with no settlement files must give the error box instead of an empty result.
        form.txtOrdnerAZ.Text = Ordner("leer")
        CheckContains(Dialogs(Sub() form.cmdAZBuchungstypen.PerformClick()), "Es konnten keine Importdateien (*settlement*.TXT) im Amazon Ordner")
        CloseValteNor(form)
    End Sub

    ''' <summary>Picks folder in the open folder dialog and confirms it, as a user does.</summary>
    Friend Sub ChooseFolder(dialog As Form, folder As String)
        ' Single throws unless the dialog holds exactly one TreeView and exactly one control
        ' captioned OK, so a changed dialog layout fails here at once.
        Dim tree = dialog.Controls.Cast(Of Control).Single(Function(c) TypeOf c Is TreeView)
        ' SelectedPath is looked up with the non-public flags as well, so the property is found
        ' whether or not the tree class exposes it publicly.
        tree.GetType().GetProperty("SelectedPath", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(tree, folder)
        CType(dialog.Controls.Cast(Of Control).Single(Function(c) c.Text = "OK"), Button).PerformClick()
    End Sub

    Public Sub FolderChoiceLandsInItsField()
        ' Mono's folder dialog finds folders below the home folder (its "Personal" node).
        Dim home = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "lorvinex-tests")
        Dim az = Directory.CreateDirectory(Path.Combine(home, "az")).FullName
        Dim archiv = Directory.CreateDirectory(Path.Combine(home, "archiv")).FullName
        Try
            Dim form = OpenValteNor()
            form.TCAmazon.SelectedTab = form.TPAZDateiordner
            ' ChooseFolder answers each dialog from inside the Dialogs timer, so the click returns
            ' only after the folder has been confirmed.
            Dialogs(Sub() form.cmdOrdnerAZ.PerformClick(), Sub(f) ChooseFolder(f, az))
            Dialogs(Sub() form.cmdOrdnerArchiv.PerformClick(), Sub(f) ChooseFolder(f, archiv))
            Check(form.txtOrdnerAZ.Text = az AndAlso form.txtOrdnerArchiv.Text = archiv, form.txtOrdnerAZ.Text & " " & form.txtOrdnerArchiv.Text)
            CloseValteNor(form)
        Finally
            ' Finally removes the folders under the home folder even when a check fails, since
            ' Reset cleans only the work folder.
            Directory.Delete(home, True)
        End Try
    End Sub

    Public Sub InfoBoxShowsProgramAndCopyright()
        Dim form = OpenValteNor()
        ' The captured text is the box title followed by the box's string fields, which is why the
        ' check looks for "INFO: ".
        Dim text = Dialogs(Sub() form.cmdInfo.PerformClick())
        CheckContains(text, "INFO: ")
        CheckContains(text, "Programm für die Zuweisung der Amazon Zahlungen." & vbCrLf & "Copyright 2018 - Musterfirma GmbH")
        CloseValteNor(form)
    End Sub

    Public Sub HouseBankComboTakesOnlyKeysThatStartAnItem()
        Dim form = OpenValteNor()
        form.ComboHausbank.Enabled = True
        form.ComboHausbank.Items.AddRange({"1 - Sparkasse Musterstadt", "2 - Amazon Zahlungen"})
        form.ComboHausbank.Text = ""
        ' press calls the private KeyPress handler directly and returns Handled, where True means
        ' the key was refused.
        Dim press = Function(key As Char) As Boolean
                        Dim e As New KeyPressEventArgs(key)
                        GetType(ValteNor.frmHauptform).GetMethod("ComboHausbank_KeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {form.ComboHausbank, e})
                        Return e.Handled
                    End Function
        ' With empty text, 2 begins the second item and is let through, while x begins no item.
        Check(Not press("2"c), "2 refused")
        Check(press("x"c), "x taken")
        ' With the caret at 3, after "2 -", a space makes "2 - ", still the start of an item,
        ' while B makes "2 -B", which starts none.
        form.ComboHausbank.Text = "2 -"
        form.ComboHausbank.SelectionStart = 3
        Check(Not press(" "c) AndAlso press("B"c), "prefix after the caret")
        Check(Not press(ChrW(8)), "Backspace refused")
        CloseValteNor(form)
    End Sub

    ''' <summary>Old .txt logs (more than 9 days) go at each program's start; others stay.</summary>
    Public Sub BothProgramsRemoveOnlyOldTextLogs()
        ' RunBrivalia(False) keeps the log folder prepared here instead of deleting it before the
        ' run.
        For Each start In {Sub() CloseValteNor(OpenValteNor()), Sub() RunBrivalia(False)}
            Directory.CreateDirectory(Path.Combine(Folder, "Protokoll"))
            Dim alt = Path.Combine(Folder, "Protokoll", "alt.txt"), neu = Path.Combine(Folder, "Protokoll", "neu.txt"), andere = Path.Combine(Folder, "Protokoll", "alt.log")
            For Each f In {alt, neu, andere}
                File.WriteAllText(f, "")
            Next
            ' Ten days old must go and exactly nine days must stay, so the limit is strictly more
            ' than nine days; the .log file stays at thirty days because only .txt files count.
            File.SetLastWriteTime(alt, Now.AddDays(-10))
            File.SetLastWriteTime(neu, Now.AddDays(-9))
            File.SetLastWriteTime(andere, Now.AddDays(-30))
            start()
            Check(Not File.Exists(alt) AndAlso File.Exists(neu) AndAlso File.Exists(andere), "wrong logs removed")
            ' Reset runs only between tests, so the folder is cleared here before the second
            ' program's turn.
            Directory.Delete(Path.Combine(Folder, "Protokoll"), True)
        Next
    End Sub

End Module
