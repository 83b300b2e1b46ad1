' A shared helper module for logging, e-mail, file handling, null-safe value conversion and INI
' access. Protokolldatei writes timestamped lines to one log file, filtered through the module
' fields Protokollfunktion, Protokoll_Protokollierstufe and Protokoll_LetzterEintrag. On hard
' errors it can also send mail through SendSMTPeMail, using the settings held in
' ProtokollParameter. GetAllFilenamesInPath and CSV_to_DataTable log through the module-level
' Protokoll instance, so that instance must be created before their error paths run. Its
' constructor resets EmailNotice_Hard_Error, so the mail settings belong after construction.
Option Strict Off
Option Explicit On
Imports System
Imports System.Collections
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Net.Mail
Imports System.Reflection

Module mdlAllgemein_Mini


    ''' <summary>
    ''' Receives the user-facing text that GetAllFilenamesInPath builds when a network folder cannot
    ''' be reached, so callers can show it after a False result.
    ''' </summary>
    Public Meldung As String = ""
    ''' <summary>
    ''' Master switch for log output: while False, WriteEntry and WriteEntryProcedure return at once
    ''' and WriteErrorEntry skips the file, but its mail step still runs.
    ''' </summary>
    Public Protokollfunktion As Boolean = False

    ''' <summary>
    ''' A value-type structure, so its fields are always present; the Protokolldatei constructor
    ''' sets EmailNotice_Hard_Error to False, so mail settings only stick if assigned after that.
    ''' </summary>
    Public ProtokollParameter As ProtParameter
    Public Protokoll As Protokolldatei

    ''' <summary>
    ''' Holds the full last line written, timestamp included, so an identical message is only
    ''' skipped when it repeats within the same printed time value.
    ''' </summary>
    Public Protokoll_LetzterEintrag As String = ""
    ''' <summary>
    ''' Threshold for levelled entries: a level from 1 up to this value is written and a higher one
    ''' is dropped, so with the default 0 only unlevelled (999) entries get through.
    ''' </summary>
    Public Protokoll_Protokollierstufe As Integer = 0


    ''' <summary>
    ''' Frame 0 is this function and frame 1 its caller, so frame 2 is the caller's caller; called
    ''' from the log methods, that names the code that logged, as "Type:Method". Any failure, such
    ''' as too few frames making GetFrame return Nothing, yields an empty string.
    ''' </summary>
    Public Function GetCallingProcedure() As String
        Dim StackT As New StackTrace

        Try
            GetCallingProcedure = StackT.GetFrame(2).GetMethod.DeclaringType.Name & ":" & StackT.GetFrame(2).GetMethod.Name

        Catch ex As Exception
            GetCallingProcedure = ""
        End Try

    End Function

    ''' <summary>
    ''' Deletes matching files in the top folder only, without subfolders, and returns how many were
    ''' deleted. DateDiff with DateInterval.Day counts calendar-day boundaries, so with the default
    ''' 10 a file last written 11 days ago is deleted and one written 10 days ago is kept.
    ''' </summary>
    Public Function DeleteFilesAfterXDays(ByVal strFilePath As String, Optional ByVal lngFileAge As Long = 10, Optional ByVal strFileType As String = "") As Long
        ' FileInfo.Extension includes the dot, so "txt" becomes ".txt" to match; the comparison
        ' below ignores case, and an empty type matches every file.
        If strFileType <> "" AndAlso Not strFileType.StartsWith(".") Then
            strFileType = "." & strFileType
        End If

        Dim Verzeichnis As New DirectoryInfo(strFilePath)
        Dim Datei As FileInfo
        Dim lngAnzahl As Long

        For Each Datei In Verzeichnis.GetFiles()
            If (Datei.Extension.ToLower = strFileType.ToLower Or strFileType = "") AndAlso DateDiff(DateInterval.Day, Datei.LastWriteTime, Now) > lngFileAge Then
                Datei.Delete()
                lngAnzahl += 1
            End If
        Next

        Return lngAnzahl
    End Function

    Structure ProtParameter
        Dim EmailNotice_Hard_Error As Boolean
        Dim Mailfrom As String
        Dim Mailto As String
        Dim Subject As String
        Dim Mailtext As String
        Dim Prio As Integer
        Dim AuthUser As String
        Dim AuthPassword As String
        Dim SMTPPort As Integer
        Dim SMTPServer As String
    End Structure




    ''' <summary>
    ''' Owns one log file opened for writing; each write method builds a "timestamp - text" line and
    ''' writes it through an AutoFlush writer.
    ''' </summary>
    Public Class Protokolldatei

        Private file As String
        Private ProtokollFilestream As FileStream
        Private ProtokollStreamWriter As StreamWriter

        ''' <summary>
        ''' An empty path creates no stream, so later writes throw inside their Try blocks and the
        ''' instance silently discards everything. An existing file is deleted first so each run
        ''' starts a fresh log; if it is locked, a message box is shown and End terminates the whole
        ''' process.
        ''' </summary>
        Public Sub New(ByVal Pfad As String)
            If Pfad <> "" Then
                Try
                    If System.IO.File.Exists(Pfad) Then
                        System.IO.File.Delete(Pfad)
                    End If
                Catch ex As Exception
                    MsgBox("Die Protokolldatei ist durch ein anderes Programm gesperrt und kann nicht überschrieben werden. Das Programm wird beendet.", vbCritical, "Protokolldatei kann nicht erstellt werden.")
                    End
                End Try

                ProtokollParameter.EmailNotice_Hard_Error = False
                ' FileShare.Read lets other programs read the log while it is open, and AutoFlush
                ' puts each line on disk at once, so nothing is lost if the process stops without
                ' Close.
                ProtokollFilestream = New FileStream(Pfad, FileMode.OpenOrCreate, FileAccess.Write, FileShare.Read)
                ProtokollStreamWriter = New StreamWriter(ProtokollFilestream)
                ProtokollStreamWriter.AutoFlush = True
            End If
        End Sub

        ''' <summary>
        ''' Level 999 (the default) skips the threshold check, 0 is always dropped, and other levels
        ''' are compared with Protokoll_Protokollierstufe; for example, with a threshold of 3, level
        ''' 2 is written and level 4 is not.
        ''' </summary>
        Public Sub WriteEntry(ByVal message As String, Optional ByVal Protokollstufe As Integer = 999)
            Dim Bericht As String = ""

            If Protokollfunktion = False Then
                Exit Sub
            End If

            If Protokollstufe <> 999 Then
                If Protokollstufe = 0 Then
                    Exit Sub
                ElseIf Protokollstufe > Protokoll_Protokollierstufe Then
                    Exit Sub
                End If
            End If

            ' Indents continuation lines of a multi-line message by 22 spaces so they stay
            ' visually under their entry.
            message = message.Replace(vbCrLf, vbCrLf & Space(22))

            Bericht = Now.ToString & " - " & message
            If Protokoll_LetzterEintrag = Bericht Then
                Exit Sub
            End If

            Try
                ' The last-entry marker is set before the write, so a failed write still
                ' suppresses an identical retry.
                Protokoll_LetzterEintrag = Bericht
                ProtokollStreamWriter.WriteLine(Bericht)
            Catch ex As Exception
            End Try
        End Sub

        ''' <summary>
        ''' Same filtering and duplicate rule as WriteEntry, but prefixes the text with the name of
        ''' the method that called this one; the duplicate check then compares text that includes
        ''' that name.
        ''' </summary>
        Public Sub WriteEntryProcedure(ByVal message As String, Optional ByVal Protokollstufe As Integer = 999)
            Dim Bericht As String = ""

            If Protokollfunktion = False Then
                Exit Sub
            End If

            If Protokollstufe <> 999 Then
                If Protokollstufe = 0 Then
                    Exit Sub
                ElseIf Protokollstufe > Protokoll_Protokollierstufe Then
                    Exit Sub
                End If
            End If

            message = message.Replace(vbCrLf, vbCrLf & Space(22))

            Try
                ' GetCallingProcedure sees this method as frame 1, so frame 2 is the code that
                ' asked to log.
                message = GetCallingProcedure() & ":" & message
            Catch ex As Exception

            End Try

            Bericht = Now.ToString & " - " & message
            If Protokoll_LetzterEintrag = Bericht Then
                Exit Sub
            End If

            Try
                Protokoll_LetzterEintrag = Bericht
                ProtokollStreamWriter.WriteLine(Bericht)
            Catch ex As Exception
            End Try
        End Sub

        ''' <summary>
        ''' Error entries bypass both the level filter and the duplicate check, so every call is
        ''' written while Protokollfunktion is on. Mail is sent independently of that switch
        ''' whenever EmailNotice_Hard_Error is set.
        ''' </summary>
        Public Sub WriteErrorEntry(ByVal message As String)
            Dim strAntwort As String = ""

            message = message.Replace(vbCrLf, vbCrLf & Space(22))
            message = Now.ToString & " - !!! AUSNAHMEFEHLER - " & GetCallingProcedure() & ":" & message

            If Protokollfunktion Then
                Try
                    ProtokollStreamWriter.WriteLine(message)
                Catch ex As Exception
                End Try
            End If

            If Not IsNothing(ProtokollParameter) Then
                If ProtokollParameter.EmailNotice_Hard_Error Then
                    strAntwort = SendSMTPeMail(ProtokollParameter.Mailto, ProtokollParameter.Mailfrom, _
                                               "Ausnahmefehler im " & System.Reflection.Assembly.GetExecutingAssembly.GetName.Name, _
                                               message, ProtokollParameter.SMTPServer, _
                                               ProtokollParameter.Prio, Nothing, ProtokollParameter.AuthUser, ProtokollParameter.AuthPassword, ProtokollParameter.SMTPPort)
                    ' SendSMTPeMail reports success only with this exact text; any other text is
                    ' its error description, written through the module's Protokoll instance at
                    ' level 999, so it ignores the threshold but still needs Protokollfunktion.
                    If strAntwort <> "Mail wurde verschickt." Then
                        Protokoll.WriteEntry("Ausnahmefehler - Protokoll Emailversand: " & strAntwort, 999)
                    End If
                End If
            End If
        End Sub

        ''' <summary>
        ''' Closes the writer before the underlying stream and clears the module's Protokoll field,
        ''' so the module's logging helpers need a new instance before they can log again.
        ''' </summary>
        Public Sub Close()
            If Not ProtokollStreamWriter Is Nothing Then
                ProtokollStreamWriter.Close()
            End If

            If Not ProtokollFilestream Is Nothing Then
                ProtokollFilestream.Close()
            End If

            Try
                Protokoll = Nothing
            Catch ex As Exception
            End Try
        End Sub
    End Class


    ''' <summary>
    ''' Reports its outcome as text instead of throwing for bad addresses or send failures: "Mail
    ''' wurde verschickt." on success, otherwise a German error description.
    ''' </summary>
    Public Function SendSMTPeMail(ByVal Mailto As String, ByVal mailfrom As String, ByVal subject As String, ByVal mailText As String, _
                                  ByVal smtpserver As String, Optional ByVal prio As Integer = 1, _
                                  Optional ByVal bcc As System.Net.Mail.MailAddressCollection = Nothing, _
                                  Optional ByVal authuser As String = "", Optional ByVal authpassword As String = "", _
                                  Optional ByVal SMTPPort As Integer = 25, Optional ByVal Attach As String = "") As String
        Dim i As Integer = 0
        Dim strAttach() As String
        Dim sentFrom As MailAddress = Nothing
        Dim sentTo As MailAddress = Nothing
        Dim mymail As MailMessage
        Dim SMTPClient As SmtpClient
        Dim eMessage As String = ""
        Dim Antwort As String

        Try
            ' An invalid sender returns "Absenderadresse:" with the parser's message before any
            ' client is created; the recipient below is handled the same way.
            sentFrom = New MailAddress(mailfrom)
        Catch ex As Exception
            Antwort = "Absenderadresse: " & vbCrLf & ex.Message
            Return Antwort
        End Try

        Try
            sentTo = New MailAddress(Mailto)
        Catch ex As Exception
            Antwort = "Empfängeradresse: " & vbCrLf & ex.Message
            Return Antwort
        End Try

        mymail = New System.Net.Mail.MailMessage(sentFrom, sentTo)
        SMTPClient = New SmtpClient()
        SMTPClient.Host = smtpserver

        Try
            ' The Port setter rejects values outside 1 to 65535, so for example 0 or 70000 falls
            ' back to port 25.
            SMTPClient.Port = SMTPPort
        Catch ex As Exception
            SMTPClient.Port = 25
        End Try

        ' Credentials are set only for a non-empty user name; otherwise the client keeps its
        ' defaults.
        If authuser <> "" Then
            SMTPClient.UseDefaultCredentials = False
            SMTPClient.DeliveryMethod = SmtpDeliveryMethod.Network
            SMTPClient.Credentials = New NetworkCredential(authuser, authpassword)
        End If

        With mymail
            .IsBodyHtml = False
            .Subject = subject
            .Body = mailText

            If Not IsNothing(bcc) Then
                For Each item As MailAddress In bcc
                    .Bcc.Add(item)
                Next
            End If

            ' 0, 1 and 2 map to Low, Normal and High; any other value leaves the message's default
            ' priority.
            If prio = 0 Then
                .Priority = MailPriority.Low
            ElseIf prio = 1 Then
                .Priority = MailPriority.Normal
            ElseIf prio = 2 Then
                .Priority = MailPriority.High
            End If

            ' Attach is a "|"-separated path list, so "a.txt|b.pdf" adds two attachments; a path
            ' that cannot be attached is skipped, and the mail is sent without it.
            If Attach <> "" Then
                strAttach = Split(Attach, "|")
                For i = 0 To strAttach.Length - 1
                    Try
                        .Attachments.Add(New Attachment(strAttach(i)))
                    Catch exscp As Exception
                    End Try
                Next
            End If
        End With

        Try
            SMTPClient.Send(mymail)
            eMessage = "Mail wurde verschickt."
        Catch ex As Exception
            eMessage = ex.Message

            If Not IsNothing(ex.InnerException) Then
                eMessage &= vbCrLf & ex.InnerException.Message.ToString
            End If
            ' InStr is case-sensitive here, so only a lowercase "auth" matches, while
            ' "OBJEKTINSTANZ" is checked on the upper-cased text; either hit adds a hint to check
            ' the credentials.
            If InStr(eMessage, "auth") > 0 Or InStr(eMessage.ToUpper, "OBJEKTINSTANZ") > 0 Then
                eMessage = "Fehler beim Email Versand: Bitte prüfen Sie den Auth Benutzername und das Auth Passwort." & vbCrLf & eMessage
            Else
                eMessage = "Fehler beim Email Versand: " & vbCrLf & eMessage
            End If

        End Try

        ' Disposing the message also releases the attachment file handles opened above.
        mymail.Dispose()
        SMTPClient.Dispose()
        SMTPClient = Nothing

        Return eMessage
    End Function

    ''' <summary>
    ''' Returns the default for DBNull, Nothing or a failing ToString, otherwise the object's text.
    ''' </summary>
    Public Function StringNOTDBNull(ByVal obj As Object, Optional ByVal StandardwertWennNull As String = "") As String
        Try
            If IsDBNull(obj) Or IsNothing(obj) Then Return StandardwertWennNull
            StringNOTDBNull = obj.ToString
        Catch ex As Exception
            Return StandardwertWennNull
        End Try
    End Function

    ''' <summary>
    ''' Empty strings return the default instead of failing CInt. CInt uses the current culture and
    ''' rounds halves to even, so "12" gives 12, 2.5 gives 2, and "abc" gives the default.
    ''' </summary>
    Public Function IntegerNotDBNull(ByVal obj As Object, Optional ByVal StandardwertWennNull As Integer = 0) As Integer
        Try
            If IsDBNull(obj) Or IsNothing(obj) Then Return StandardwertWennNull
            If TypeOf obj Is String Then
                If CStr(obj) = "" Then
                    Return StandardwertWennNull
                End If
                IntegerNotDBNull = CInt(obj)
                Exit Function
            End If
            IntegerNotDBNull = CInt(obj)
        Catch ex As Exception
            Return StandardwertWennNull
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as IntegerNotDBNull, using CDbl with the current culture's number format.
    ''' </summary>
    Public Function DoubleNOTDBNull(ByVal obj As Object, Optional ByVal StandardwertWennNull As Double = 0) As Double
        Try
            If IsDBNull(obj) Or IsNothing(obj) Then Return StandardwertWennNull
            If TypeOf obj Is String Then
                If CStr(obj) = "" Then
                    Return StandardwertWennNull
                End If
                DoubleNOTDBNull = CDbl(obj)
                Exit Function
            End If
            DoubleNOTDBNull = CDbl(obj)

        Catch ex As Exception
            Return StandardwertWennNull
        End Try
    End Function

    ''' <summary>
    ''' Same pattern using CDate; unreadable input returns the default, #1/1/1900# unless one is
    ''' given.
    ''' </summary>
    Public Function DateNOTDBNull(ByVal obj As Object, Optional ByVal StandardwertWennNull As Date = #1/1/1900#) As Date
        Try
            If IsDBNull(obj) Or IsNothing(obj) Then Return StandardwertWennNull
            If TypeOf obj Is String Then
                If CStr(obj) = "" Then
                    Return StandardwertWennNull
                End If
                DateNOTDBNull = CDate(obj)
                Exit Function
            End If
            DateNOTDBNull = CDate(obj)
        Catch ex As Exception
            Return StandardwertWennNull
        End Try
    End Function


    ''' <summary>
    ''' Checks in order: "JA", "TRUE" or "1" (any case) give True; "NEIN", "FALSE" or "0" give
    ''' False; an empty string gives the default; anything else goes through CBool. For example "2"
    ''' gives True, and "x" gives False even when the default is True, because failures return False
    ''' rather than the default.
    ''' </summary>
    Public Function BooleanNotDBnull(ByVal obj As Object, Optional ByVal StandardwertWennNull As Boolean = False) As Boolean
        If IsDBNull(obj) Or IsNothing(obj) Then Return StandardwertWennNull

        Try
            If obj.ToString.ToUpper = "JA" Or obj.ToString.ToUpper = "TRUE" Or obj.ToString.ToUpper = "1" Then
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try

        Try
            If obj.ToString.ToUpper = "NEIN" Or obj.ToString.ToUpper = "FALSE" Or obj.ToString.ToUpper = "0" Then
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

        Try
            If TypeOf obj Is String Then
                If CStr(obj) = "" Then
                    Return StandardwertWennNull
                End If
            End If
            BooleanNotDBnull = CBool(obj)
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' With no empty-string check, "" reaches CLng, which throws, so it still ends at the default.
    ''' </summary>
    Public Function LongNotDBnull(ByVal obj As Object, Optional ByVal StandardwertWennNull As Long = 0) As Long
        Try
            If IsDBNull(obj) Or IsNothing(obj) Then Return StandardwertWennNull
            LongNotDBnull = CLng(obj)
        Catch ex As Exception
            Return StandardwertWennNull
        End Try
    End Function



    Public Function StringNotNothing(ByVal obj As Object, Optional ByVal StandardwertWennNull As String = "") As String
        Try
            If IsNothing(obj) Then Return StandardwertWennNull
            StringNotNothing = obj
        Catch ex As Exception
            Return StandardwertWennNull
        End Try
    End Function

    ''' <summary>
    ''' Appends to the caller's list without clearing it, so paths found before a failure stay in
    ''' it. Nested calls omit Rekursiv and thus recurse fully; their return values are not used, so
    ''' the result reflects only a failure at this level.
    ''' </summary>
    Public Function GetAllFilenamesInPath(ByVal path As String, ByVal pattern As String, ByRef arr As ArrayList, Optional ByVal Rekursiv As Boolean = True) As Boolean
        Dim Unterordner As String
        GetAllFilenamesInPath = True

        Try
            arr.AddRange(Directory.GetFiles(path, pattern))
            If Rekursiv Then
                For Each Unterordner In Directory.GetDirectories(path)
                    GetAllFilenamesInPath(Unterordner, pattern, arr)
                Next
            End If
        Catch ex As Exception
            GetAllFilenamesInPath = False

            ' 0x80070035 is the Windows error 53: the network path was not found.
            If ex.HResult = &H80070035 Then
                ' Error 53 gets a readable message stored in Meldung and logged; this needs the
                ' module's Protokoll instance, and other errors only return False.
                Meldung = "Die Verbindung zu dem Ordner " & vbCrLf & path & vbCrLf & " kann nicht hergestellt werden." & vbCrLf
                Meldung &= "Die Routine wird abgebrochen."
                Protokoll.WriteEntry("mdlAllgemein GetAllFilenamesinPath: " & Meldung)
            End If
        End Try
    End Function


    Public Function CSV_to_DataTable(ByVal Dateiname As String, _
                                     Optional ByVal Trenner As Char = ControlChars.Tab, _
        Optional ByVal Header_in_Zeile As Integer = 0, Optional ByVal Beginn_Daten_Zeile As Integer = 1) As DataTable

        Dim Dt As New DataTable
        Dim Z As Integer = 0
        Dim Z1 As Integer
        Dim strDataAllText() As String
        Dim strHeaderSplit() As String
        Dim strZeile() As String
        Dim dr As DataRow

        Z = 0

        Try
            strDataAllText = File.ReadAllLines(Dateiname)
        Catch ex As Exception
            ' A read failure is logged as an error entry, which can trigger mail, and Nothing is
            ' returned instead of a table.
            Protokoll.WriteErrorEntry("Fehler beim Versuch die CSV Datei: " & Dateiname & " einzulesen: " & vbCrLf & ex.Message)
            Return Nothing
        End Try

        strHeaderSplit = strDataAllText(Header_in_Zeile).Split(Trenner)

        Dt = New DataTable()
        For Z = 0 To strHeaderSplit.Length - 1
            ' Headers are lower-cased, so names differing only in case collide and Columns.Add
            ' throws.
            Dt.Columns.Add(strHeaderSplit(Z).ToLower, GetType(System.String))
        Next

        For Z = Beginn_Daten_Zeile To strDataAllText.Length - 1
            dr = Dt.NewRow()
            strZeile = strDataAllText(Z).Split(Trenner)
            For Z1 = 0 To strZeile.Length - 1
                dr(Z1) = strZeile(Z1)
            Next
            Dt.Rows.Add(dr)
        Next
        Return Dt
    End Function

    ''' <summary>
    ''' True when the application base directory contains "\bin\Debug", compared case-sensitively.
    ''' </summary>
    Public Function iside() As Boolean
        Dim Pfad As String = ""

        Pfad = System.AppDomain.CurrentDomain.BaseDirectory

        If InStr(Pfad, "\bin\Debug") > 0 Then
            Return True
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' Thin wrapper over the Win32 profile functions; all overloads funnel into the four-argument
    ''' INIRead.
    ''' </summary>
    Public Class INIAccess
        ' API function to read value from INI file
        Private Declare Unicode Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringW" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
        ' API function to write a value to INI file
        Private Declare Unicode Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringW" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer

        'read from INI
        ' parameters: path to INI File, 
        '             Section Name,  
        '             Key Name, 
        '             Default Value 
        '             (Default Value will be called if function fail to find the value by Key name)
        ' return:     value of the Key if it was found. If not found, it will give default value
        Public Function INIRead(ByVal INIPath As String, ByVal SectionName As String, ByVal KeyName As String, ByVal DefaultValue As String) As String
            Dim RetVal As Integer
            ' The 1024-character buffer caps the result; the API returns the number of characters
            ' copied, without the terminating null, which the Substring below uses.
            Dim StrTmp As String = Space(1024)
            Try
                ' A failure to call the API is only printed to the console; RetVal then stays 0,
                ' so the result is "".
                RetVal = GetPrivateProfileString(SectionName, KeyName, DefaultValue, StrTmp, StrTmp.Length, INIPath)
            Catch use As System.SystemException
                Console.WriteLine(use.Message)
            End Try

            ' For a missing key the API copies DefaultValue, so its text comes back; an empty
            ' default therefore returns "".
            If RetVal > 0 Then
                INIRead = StrTmp.Substring(0, RetVal)
            Else
                INIRead = ""
            End If
        End Function

        ' read the Key name
        Public Function INIRead(ByVal INIPath As String, ByVal SectionName As String, ByVal KeyName As String) As String
            Return INIRead(INIPath, SectionName, KeyName, "")
        End Function

        ' If the Key name is not given, read Section
        Public Function INIRead(ByVal INIPath As String, ByVal SectionName As String) As String
            ' With no key name the API returns all key names of the section, each ended by a null
            ' character, so the string contains embedded nulls.
            Return INIRead(INIPath, SectionName, Nothing, "")
        End Function

        ' If the Section Name is not given, read the list of available Section (to a combobox for example)
        Public Function INIRead(ByVal INIPath As String) As String
            ' With no section the API returns all section names in the same null-separated form.
            Return INIRead(INIPath, Nothing, Nothing, "")
        End Function

        'write to INI
        ' parameters: path to INI File, 
        '             Section Name, 
        '             Key Name, 
        '             Value
        ' for example: INIWrite(Application.StartupPath & "\version.ini", "Version", "AppName", "MyApp")
        Public Sub INIWrite(ByVal INIPath As String, ByVal SectionName As String, ByVal KeyName As String, ByVal TheValue As String)
            ' The API's success value is discarded, so a failed write goes unnoticed by the
            ' caller.
            WritePrivateProfileString(SectionName, KeyName, TheValue, INIPath)
        End Sub

        ' write the value of the key to null so it will be automatically deleted
        'For example: calling INIDelete(Application.StartupPath & "\version.ini", "Version", "AppName")
        Public Sub INIDelete(ByVal INIPath As String, ByVal SectionName As String, ByVal KeyName As String)
            WritePrivateProfileString(SectionName, KeyName, Nothing, INIPath)
        End Sub

        ' write the section to null to delete the Section
        'for example: calling INIDelete(Application.StartupPath & "\version.ini", "Version")
        Public Sub INIDelete(ByVal INIPath As String, ByVal SectionName As String)
            WritePrivateProfileString(SectionName, Nothing, Nothing, INIPath)
        End Sub

    End Class

End Module
