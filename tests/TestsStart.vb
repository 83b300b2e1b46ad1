Imports System.IO

''' <summary>Both programs start: ValteNor's window and BRIVALIA's log.</summary>
Module TestsStart

    Public Sub ValteNorOpensWithVersionInStatusBar()
        Dim form = OpenValteNor()
        Check(form.Visible, "window not shown")
        CheckContains(form.StatusLeiste_Version.Text, "V:" & GetType(ValteNor.frmHauptform).Assembly.GetName().Version.ToString() & " vom " & Now.ToString("dd.MM.yyyy"))
        CheckContains(form.lblLizenzinfo.Text, "BRIVALIA.CS")
        CloseValteNor(form)
    End Sub

    Public Sub BrivaliaWithoutIniLogsThatItIsMissing()
        Dim text = RunBrivalia()
        CheckContains(text, "Das Programm wurde gestartet.")
        ' The log must name the exact path held in TestMain.IniPfad, so the logged path and the
        ' one this test expects have to match.
        CheckContains(text, "Kann die INI Datei nicht finden: " & TestMain.IniPfad)
        CheckContains(text, "Das Programm wird beendet.")
    End Sub

End Module
