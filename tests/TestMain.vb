Imports System.IO
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs every Public Sub of the modules named Tests* (or those named on the command line) from
''' tests/bin, beside both programs, and ends with "N passed, N failed".
''' </summary>
Module TestMain

    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly IniPfad As String = Folder & "LORVINEX.ini"
    Public ReadOnly Arbeit As String = Path.Combine(Path.GetTempPath(), "lorvinex-tests")

    <STAThread>
    Sub Main(args As String())
        Dim passed, failed As Integer
        For Each t In GetType(TestMain).Assembly.GetTypes().Where(Function(x) x.Name.StartsWith("Tests")).OrderBy(Function(x) x.Name)
            For Each m In t.GetMethods(BindingFlags.Public Or BindingFlags.Static).Where(Function(x) x.DeclaringType Is t)
                Dim name = t.Name & "." & m.Name
                If args.Length > 0 AndAlso Not args.Any(Function(a) name.Contains(a)) Then Continue For
                Reset()
                Try
                    m.Invoke(Nothing, Nothing)
                    passed += 1
                    Console.WriteLine("PASS " & name)
                Catch ex As TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAIL " & name & ": " & ex.InnerException.ToString())
                End Try
                For Each f In Application.OpenForms.Cast(Of Form).ToList() : f.Dispose() : Next
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Environment.Exit(If(failed = 0, 0, 1))
    End Sub

    ''' <summary>Every test starts without ini, logs and bookings, with the sample büro+ data.</summary>
    Sub Reset()
        If File.Exists(IniPfad) Then File.Delete(IniPfad)
        If Directory.Exists(Folder & "Protokoll") Then Directory.Delete(Folder & "Protokoll", True)
        If Directory.Exists(Arbeit) Then Directory.Delete(Arbeit, True)
        Directory.CreateDirectory(Arbeit)
        File.Copy(Folder & "BpNT.Daten.Muster.xml", Folder & "BpNT.Daten.xml", True)
    End Sub

    Sub Check(condition As Boolean, message As String)
        If Not condition Then Throw New Exception(message)
    End Sub

    Sub CheckContains(text As String, part As String)
        Check(text IsNot Nothing AndAlso text.Contains(part), "expected """ & part & """ in:" & vbLf & text)
    End Sub

    ''' <summary>A folder below the work folder, created.</summary>
    Function Ordner(name As String) As String
        Return Directory.CreateDirectory(Path.Combine(Arbeit, name)).FullName
    End Function

    Sub WriteIni(ParamArray lines() As String)
        File.WriteAllLines(IniPfad, lines)
    End Sub

    ''' <summary>The text of the one log whose name starts with prefix (BRIVALIA_Protokoll, Admin_Protokoll).</summary>
    Function Log(prefix As String) As String
        Dim files = Directory.GetFiles(Folder & "Protokoll", "*.txt").Where(Function(f) Path.GetFileName(f).StartsWith(prefix)).ToList()
        Check(files.Count = 1, files.Count & " logs " & prefix)
        Using r As New StreamReader(New FileStream(files(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return r.ReadToEnd()
        End Using
    End Function

    ''' <summary>Runs BRIVALIA as the README starts it and returns its log.</summary>
    Function RunBrivalia(Optional ohneAlteLogs As Boolean = True) As String
        If ohneAlteLogs AndAlso Directory.Exists(Folder & "Protokoll") Then Directory.Delete(Folder & "Protokoll", True)
        Dim start As New ProcessStartInfo("mono", "BRIVALIA.exe") With {.WorkingDirectory = Folder, .UseShellExecute = False,
            .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using p = Process.Start(start)
            p.StandardOutput.ReadToEnd()
            p.StandardError.ReadToEnd()
            Check(p.WaitForExit(60000), "BRIVALIA did not end")
        End Using
        Return Log("BRIVALIA_Protokoll")
    End Function

    ''' <summary>ValteNor's main window, shown as the program shows it.</summary>
    Function OpenValteNor() As ValteNor.frmHauptform
        Dim form As New ValteNor.frmHauptform
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Sub CloseValteNor(form As ValteNor.frmHauptform)
        form.Close()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs action and answers every modal MessageBox, MsgBox or dialog it opens with answer (by
    ''' default it just closes them); returns the texts the dialogs showed.
    ''' </summary>
    Function Dialogs(action As Action, Optional answer As Action(Of Form) = Nothing) As String
        Dim seen As New List(Of String)
        Dim owner = Application.OpenForms.Cast(Of Form).ToList()
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso Not owner.Contains(x)).ToList()
                                       seen.Add(f.Text & ": " & String.Join(" ", f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).
                                           Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))))
                                       If answer Is Nothing Then f.Close() Else answer(f)
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
        End Try
        Return String.Join(vbLf, seen)
    End Function

End Module
