' Imports settlement text files from the configured AZ folder into the BpNT data set
' BankKontoAuszuege, then moves each fully booked file to the archive folder. Main first calls
' Iniladen, which fills the module-level login, mail, folder, house bank and booking type fields
' that every later step reads. Each file is read as a tab-separated table and accepted only if it
' has an amount-description column. Each row becomes a record keyed by house bank and an MD5 hash
' of order, description and amount, so rows already posted are skipped on later runs. The first
' row that needs a lookup triggers Lizenzcheck and the login. Mailsenden forwards error messages
' by SMTP only when ERRORMAIL is set.
Option Explicit On
Option Infer Off
Imports BpNT
Imports System
Imports System.Collections
Imports System.Data.OleDb
Imports System.Diagnostics.Process
Imports System.Diagnostics
Imports System.Data
Imports System.IO
Imports System.Reflection
Module mdlBrivaLia

    ''' <summary>
    ''' Licence values parsed from the decrypted licence file; in this module only Endedatum,
    ''' Mindestversion and IST_Demoversion are filled, all by Lizenzcheck.
    ''' </summary>
    Structure Lizenzdaten
        Dim KdNr As String
        Dim KdName As String
        Dim KDOrt As String
        Dim Programmversion As String

        Dim Endedatum As Date
        Dim Programmname As String
        Dim IST_Demoversion As Boolean
        Dim Mindestversion As Integer
    End Structure

    ''' <summary>
    ''' Filled by Lizenzcheck; IST_Demoversion is set to True at the start of each check and cleared
    ''' only after the identity fields and the end date have all passed.
    ''' </summary>
    Public BRIVALIALizenz As Lizenzdaten
    ''' <summary>
    ''' Key string that Lizenzcheck passes to Text_Entschluesseln to decrypt the licence file; ini
    ''' values are decrypted with a different key.
    ''' </summary>
    Public Const Lizenzschlüssel As String = "<ENCRYPTION_KEY>"
    Public Const InterneProgrammVersionNummer_Kurz As Integer = 1002

    '20200403 Neu: 1.0.0.2 Es können nun alle Settlement Dateien aus dem AZ Ordner nach und nach eingelesen werden.
    '                      Es wird vor jedem Dateieinlesen oder Buchen geprüft, ob die Eingangsdatei ein Settlement ist.

    Public EmailNotice_Hard_Error As Boolean
    Public BPMandantDS As BpNT.AutoDataSet
    Public BPMandant_BnkVb As BpNT.AutoDataSet
    ''' <summary>
    ''' Created on the first row that needs a lookup and positioned with First; Main searches it
    ''' through its Hash index and appends new bookings to it.
    ''' </summary>
    Public BPBankKontoAuszuege As BpNT.AutoDataSet
    Public BPAnmeldename As String = "", BPKennwort As String = "", BPMandant As String = "", BPFirmenname As String = ""
    Public SMTPServer As String = "", SMTPAbsender As String = "", SMTPAuthPassword As String = "", SMTPAuthUserName As String = "", SMTPEmpfaenger As String = "", SMTPPort As String = ""

    Public OrdnerArchiv As String = ""
    Public OrdnerAZ As String = ""
    Public Hausbank As String = ""
    ''' <summary>
    ''' Set from OPENPROTOKOLLORDNER; when True, Main opens the log folder in Explorer after the log
    ''' has been closed.
    ''' </summary>
    Public ProtokollordnerÖffnen As Boolean = False
    ''' <summary>
    ''' Maps an amount-description text to an account number string, both taken from BUCHUNGSTYP ini
    ''' entries; the first entry for a type wins.
    ''' </summary>
    Public BuchungstypHash As New Hashtable
    ''' <summary>
    ''' Replaced by the reader for each file; its column names come from the header of that file and
    ''' are looked up by name for every row.
    ''' </summary>
    Public AmazonTable As New DataTable

    Sub Main()

        Const ProgList_Const As String = "BRIVALIA"
        Dim BasisPfad As String = AppDomain.CurrentDomain.BaseDirectory

        Dim ProtokolldateiName As String = ""
        Dim DateiListe As New ArrayList
        Dim dr As DataRow
        Dim Zeilenfehler As Boolean
        Dim DateinameEingelesen As String = ""
        Dim Hashwert As String = ""
        Dim HashwertZeile As String = ""
        Dim FehlerAnzeige As String = ""
        Dim ArchivDateiname As String = ""
        Dim Buchungsart As String = ""
        Dim EinlesenOK As Boolean = False
        ' Collects the values of one new booking by field name before they are copied into the
        ' appended record; it is cleared before each new row is filled.
        Dim Buchungszeile As New Hashtable
        ' Counts how often each duplicate key has occurred in the current file; it is cleared per
        ' file, so counting starts at 1 again for the next one.
        Dim GleicheZeilen As New Hashtable
        Dim HausbankInt As Integer = 0
        Dim mystartinfo As New ProcessStartInfo

        ' Creating the log folder is attempted once per run, and a failure is ignored here.
        If Not System.IO.Directory.Exists(BasisPfad & "\" & "Protokoll") Then
            Try
                System.IO.Directory.CreateDirectory(BasisPfad & "\" & "Protokoll")
            Catch ex As Exception

            End Try

        End If

        ' Called on the log folder with 9 and TXT before this run's own log file is created.
        Call DeleteFilesAfterXDays(BasisPfad & "\" & "Protokoll", 9, "TXT")

        ' The name becomes a space, the start time and .txt; colons from the time are replaced by
        ' hyphens because Windows file names can't contain them, so each run writes its own log
        ' file.
        ProtokolldateiName = ProtokolldateiName & " " & Now.ToString & ".txt"
        ProtokolldateiName = Replace(ProtokolldateiName, ":", "-")

        ' Protokoll and Protokollfunktion are shared with the helper routines, and every later
        ' message of this run goes to this file.
        Protokoll = New Protokolldatei(BasisPfad & "\" & "Protokoll\" & ProgList_Const & "_Protokoll" & ProtokolldateiName)
        Protokollfunktion = True
        Protokoll.WriteEntry("Das Programm wurde gestartet.", 999)
        Meldung = "Programm: "
        Meldung = Meldung & Assembly.GetExecutingAssembly.GetName.Name
        Meldung = Meldung & " Version: "
        Meldung = Meldung & Assembly.GetExecutingAssembly.GetName.Version.ToString
        Protokoll.WriteEntry(Meldung, 999)

        ' Iniladen returns OK or FALSE; FALSE means the ini file is missing, and the run ends
        ' before any folder is checked.
        If Iniladen() <> "OK" Then
            GoTo EndeB
        End If
        Protokoll.WriteEntry("Die Werte aus der Ini Datei wurden eingelesen.", 999)
        ' These existence checks run on the raw ini value, before the archive path is trimmed and
        ' given its trailing backslash below.
        If Not System.IO.Directory.Exists(OrdnerAZ) Then
            Meldung = "Den Amazon Ordner: " & OrdnerAZ & " gibt es gar nicht."
            Protokoll.WriteEntry(Meldung, 999)
            Mailsenden(Meldung)
            GoTo EndeB
        End If

        If Not System.IO.Directory.Exists(OrdnerArchiv) Then
            Meldung = "Den Archivordner: " & OrdnerArchiv & " gibt es gar nicht."
            Protokoll.WriteEntry(Meldung, 999)
            Mailsenden(Meldung)
            GoTo EndeB
        End If

        OrdnerArchiv = OrdnerArchiv.Trim
        If Not OrdnerArchiv.EndsWith("\") Then OrdnerArchiv = OrdnerArchiv & "\"
        'Dem Archivordner muss ein \ angehängt werden - um gleich nach dem Verarbeiten einer Datei den vollständigen Pfad zu haben.

        If Not GetAllFilenamesInPath(OrdnerAZ, "*settlement*.txt", DateiListe, True) Then
            ' GetAllFilenamesInPath returned False for the *settlement*.txt search; the run ends
            ' without logging in, because login waits for the first row.
            Meldung = "Es konnten keine Importdateien (*.TXT) im Amazon Ordner: " & OrdnerAZ & " gefunden werden. Die Verarbeitung wird beendet."
            Protokoll.WriteEntry(Meldung, 999)
            Mailsenden(Meldung)
            GoTo EndeB

        End If
        ' A successful search may still return an empty list, which ends the run the same way.
        If DateiListe.Count = 0 Then
            Meldung = "Es konnten keine Importdateien (*settlement*.TXT) im Amazon Ordner: " & OrdnerAZ & " gefunden werden. Die Verarbeitung wird beendet."
            Protokoll.WriteEntry(Meldung, 999)
            Mailsenden(Meldung)
            GoTo EndeB

        End If


        '----------------------------------------------------------------------------------------
        '    Alle Dateien im Amazon Ordner einlesen - wenn es nicht die eine ist -
        '    dann wird dies einfach übersprungen.
        '----------------------------------------------------------------------------------------
        For Dateiindex As Integer = 0 To UBound(DateiListe.ToArray)
            ' UBound of the array is Count - 1, so each listed path is visited once; with one file
            ' the index runs from 0 to 0.
            DateinameEingelesen = DateiListe.Item(Dateiindex).ToString
            ' Row errors and duplicate counts belong to one file; Zeilenfehler decides at the end
            ' whether this file is archived or left for the next run.
            Zeilenfehler = False
            GleicheZeilen.Clear()

            ' The test is on the lowercased path, so Settlement in any case passes; other paths
            ' are logged and skipped but stay in the folder.
            If Not DateinameEingelesen.ToLower.Contains("settlement") Then
                Protokoll.WriteEntry("Der Dateiname: " & DateinameEingelesen & " passt nicht zum Filter auf settlement...", 999)
                GoTo NeueDateiL
            End If

            ' A listed file can vanish before it is read; it is reported and skipped, and the loop
            ' goes on with the next path.
            If Not System.IO.File.Exists(DateinameEingelesen) Then
                Meldung = "Dateieinlesen: Die Datei: " & vbNewLine & DateinameEingelesen & vbNewLine & "existiert nicht, obwohl es die hätte geben sollen..."
                Protokoll.WriteEntry(Meldung, 999)
                Mailsenden(Meldung)
                GoTo NeueDateiL
            End If

            ' The archive target keeps the file name, so a later file with the same name replaces
            ' the archived copy.
            ArchivDateiname = OrdnerArchiv & System.IO.Path.GetFileName(DateinameEingelesen)
            ' Reads the file as a tab-separated table (Chr(9)). A Nothing result ends the whole
            ' run at EndeB instead of moving on to the next file, and bookings made for earlier
            ' files remain.
            AmazonTable = CSV_to_DataTable(DateinameEingelesen, Chr(9), 0, 2)
            If IsNothing(AmazonTable) Then
                Meldung = "Keine Datei zum Einlesen gefunden."
                Protokoll.WriteEntry(Meldung, 999)
                Mailsenden(Meldung)

                GoTo EndeB
            End If

            'Prüfen ob es wirklich eine Settlement  Datei ist.
            EinlesenOK = False
            ' Column names are compared in lower case, so Amount-Description also counts as the
            ' marker column.
            For Each dColumn As DataColumn In AmazonTable.Columns
                If dColumn.ColumnName.ToLower = "amount-description" Then
                    'Wenn diese Spalte vorhanden ist, dann wird es wahrscheinlich die richtige Datei sein.
                    EinlesenOK = True
                    Exit For
                End If
            Next
            If Not EinlesenOK Then
                Meldung = "Die angegebene Datei:" & DateinameEingelesen & " ist möglicherweise eine Amazon Datei für die Zahlungsübersicht, aber nicht die, die das AZZ Programm benötigt. Diese Datei wird übersprungen und gleich ins Archiv kopiert."
                Protokoll.WriteEntry(Meldung, 999)
                Try
                    ' File.Move throws when the target exists, so an archived copy of the same
                    ' name is deleted first; if that delete fails, the move below fails too and
                    ' the file stays in the AZ folder.
                    If System.IO.File.Exists(ArchivDateiname) Then System.IO.File.Delete(ArchivDateiname)
                Catch ex As Exception
                    Meldung = "Es gab einen Fehler die Datei: " & ArchivDateiname & " im Zielordner zu löschen." & ex.Message
                    Protokoll.WriteErrorEntry(Meldung)
                    Mailsenden(Meldung)
                End Try
                Try
                    System.IO.File.Move(DateinameEingelesen, ArchivDateiname)
                Catch ex As Exception
                    Meldung = "Es gab einen Fehler beim Versuch die Datei: " & DateinameEingelesen & " nach: " & ArchivDateiname & " zu verschieben: " & ex.Message
                    Protokoll.WriteErrorEntry(Meldung)
                    Mailsenden(Meldung)
                End Try
                'Danach wird die nächste Datei aus dem Ordner eingelsen.

                GoTo NeueDateiL
            End If
            Meldung = "###   DATEI WIRD BEARBEITET   ###" & vbNewLine &
                                                                     DateinameEingelesen
            Protokoll.WriteEntry(Meldung, 999)




            ' Each row goes through the same steps: duplicate key, MD5 hash, lookup by house bank
            ' and hash, and an append if nothing was found; any row error sets Zeilenfehler and
            ' jumps to NeueZeileL.
            For Each dr In AmazonTable.Rows

                Try
                    ' The duplicate key is order-id, amount-description and amount joined with no
                    ' separator, e.g. "A1" & "Fee" & "-1,50" gives "A1Fee-1,50". A row with the
                    ' same three values in another file maps to the same hash and is treated as
                    ' already booked; within one file, the repeats are counted below.
                    HashwertZeile = dr("order-id").ToString & dr("amount-description").ToString & dr("amount").ToString
                Catch ex As Exception
                    ' An exception here means one of the three columns is missing from the table,
                    ' so every row of that file ends up here and is skipped.
                    HashwertZeile = ""
                    Meldung = "Fehler beim Ermitteln vom Hashwert aus den Werten: order-od, amount-description und amount: " & ex.Message
                    Protokoll.WriteEntry(Meldung, 999)
                    Mailsenden(Meldung)
                End Try

                If HashwertZeile = "" Then
                    Protokoll.WriteEntry("Der Hashwert der Zeile konnte nicht ermittelt werden - diese Zeile wird übersprungen.", 999)
                    Zeilenfehler = True
                    GoTo NeueZeileL
                End If

                ' Equal rows of one file, e.g. two line items of one order at the same price,
                ' are each booked: the second gets "#2" appended to its key, the third "#3".
                If GleicheZeilen.Contains(HashwertZeile) Then
                    ' The count is kept under the plain key. Example: A1Fee-1,50 already seen
                    ' twice goes from 2 to 3, and the hash is taken of A1Fee-1,50#3. Because the
                    ' suffix depends only on the order within the file, rereading the same file
                    ' produces the same keys and finds the rows again.
                    GleicheZeilen(HashwertZeile) = CInt(GleicheZeilen(HashwertZeile)) + 1
                    HashwertZeile &= "#" & GleicheZeilen(HashwertZeile).ToString
                Else
                    GleicheZeilen.Add(HashwertZeile, 1)
                End If

                ' 1. Den Hash der Bankbuchung ermitteln
                Hashwert = MD5StringHash(HashwertZeile)

                ' The licence check and login run only while BP_ist_initialisiert is False. The
                ' result of Lizenzcheck is not tested here; it reaches the booking code through
                ' Lizenz.
                If Not BP_ist_initialisiert Then
                    'Lizenzprüfung am Scrip starten - damit sie auch vorher erledigt wird...
                    Lizenzcheck()
                    ' A login failure ends the run at EndeB, so this file and all later ones stay
                    ' in the AZ folder for the next run.
                    FehlerAnzeige = BPInitialisieren(BPAnmeldename, BPKennwort, BPMandant, BPFirmenname, "NEXT")
                    If FehlerAnzeige <> "OK" Then
                        Meldung = "Bei der Anmeldung an büro+ stimmt etwas nicht - hier wird abgebrochen." & vbNewLine
                        Meldung &= "Anmeldename: " & BPAnmeldename & vbNewLine
                        Meldung &= "Mandant: " & BPMandant & vbNewLine
                        Meldung &= "Firmenname: " & BPFirmenname
                        Meldung = "Fehler beim BPInitialisieren!" & vbNewLine & FehlerAnzeige & vbNewLine & Meldung
                        Protokoll.WriteErrorEntry(Meldung)
                        Mailsenden(Meldung)
                        GoTo EndeB
                    End If
                    'BankKontoVb initialisieren. 
                    Try
                        ' Without this data set nothing can be looked up or booked, so a failure
                        ' ends the run.
                        BPBankKontoAuszuege = BpApp.DataSetInfos.Item("BankKontoAuszuege").CreateDataSet
                    Catch ex As Exception
                        Meldung = "Fehler beim Versuch die Tabelle BankKontoAuszuege zu initialisieren." & vbNewLine
                        Meldung &= ex.Message
                        Meldung = "BPKontenplan_Initialisieren: " & Meldung
                        Protokoll.WriteErrorEntry(Meldung)
                        Mailsenden(Meldung)
                        GoTo EndeB
                    End Try
                    BPBankKontoAuszuege.First()
                End If

                ' Val reads the leading number of BANKNUMMER and 1 is subtracted, so BANKNUMMER 1
                ' is stored as HBK 0 and BANKNUMMER 3 as 2; the value is recomputed for every row
                ' from the same ini text.
                HausbankInt = Val(Hausbank) - 1

                ' The Hash index is searched with the HBK and Hash key fields together. GotoKey is
                ' True only when a record with this house bank and this hash exists, so the same
                ' row under another BANKNUMMER is booked again.
                BPBankKontoAuszuege.Indices.Item("Hash").Select()
                BPBankKontoAuszuege.SetKey()
                BPBankKontoAuszuege.Fields.Item("HBK").Value = HausbankInt
                BPBankKontoAuszuege.Fields.Item("Hash").AsString = Hashwert
                If BPBankKontoAuszuege.GotoKey Then
                    'Dies gibt es bereits - nichts tun - keine Meldung ()
                    Protokoll.WriteEntry("Diese Zeile gibt es bereits: " & HashwertZeile, 999)
                Else
                    'Dies muss noch importiert werden:
                    'Das geht nur, wenn auch ein Kontonummer angegeben werden kann - dann kann versucht werden, eine passende Buchung zu finden.
                    Buchungszeile.Clear()
                    ' The hashtable key is spelled HBk, and the same spelling is read back when
                    ' the record is filled.
                    Buchungszeile.Add("HBk", HausbankInt)

                    ' "UTC" is removed so the text parses as a date. The second line drops the
                    ' time by formatting to a short date and parsing it back. Both steps use the
                    ' current culture, so a value with a time of day ends up as that date at
                    ' 00:00.
                    ' A date that can't be read is a row error: the row is left out and the
                    ' file stays for the next run.
                    Try
                        Dim sDatum As Date = CType(dr("posted-date-time").ToString.Replace("UTC", ""), DateTime)
                        sDatum = CType(sDatum.ToString("d"), DateTime)
                        Buchungszeile.Add("BchDat", sDatum)
                    Catch ex As Exception
                        Meldung = "Das Datum (posted-date-time) der Zeile: " & HashwertZeile & " kann nicht gelesen werden: " & ex.Message
                        Protokoll.WriteErrorEntry(Meldung)
                        Mailsenden(Meldung)
                        Zeilenfehler = True
                        GoTo NeueZeileL
                    End Try

                    Meldung = ""
                    ' The booking text lists only the non-empty identifiers, one per line, and
                    ' ends with the file name without its folder, so a posted row can be traced
                    ' back to its file.
                    If dr.Item("order-id").ToString.Trim <> "" Then Meldung &= "OrderID: " & dr.Item("order-id").ToString & vbNewLine
                    If dr.Item("merchant-order-id").ToString.Trim <> "" Then Meldung &= "Merchant-Order-ID: " & dr.Item("merchant-order-id").ToString & vbNewLine
                    If dr.Item("shipment-id").ToString.Trim <> "" Then Meldung &= "Shipment-ID: " & dr.Item("shipment-id").ToString & vbNewLine
                    If dr.Item("posted-date-time").ToString.Trim <> "" Then Meldung &= "Posted-Date-Time: " & dr.Item("posted-date-time").ToString & vbNewLine
                    If dr.Item("promotion-id").ToString.Trim <> "" Then Meldung &= "Promotion-ID: " & dr.Item("promotion-id").ToString & vbNewLine
                    Meldung &= System.IO.Path.GetFileName(DateinameEingelesen)

                    Buchungszeile.Add("TXT", Meldung)

                    ' Only an exact match of the trimmed description gets an account. A mapped
                    ' account whose Val is 0, such as text or 0, counts as none, and BKtoNr is not
                    ' added.
                    Buchungsart = dr.Item("amount-description").ToString.Trim
                    If BuchungstypHash.Contains(Buchungsart) Then
                        If Val(BuchungstypHash(Buchungsart)) <> 0 Then
                            Buchungszeile.Add("BKtoNr", BuchungstypHash(Buchungsart))
                        End If
                    End If
                    ' Val accepts only a dot as decimal separator, so the comma is replaced first:
                    ' -1,50 becomes -1.50, and Val gives -1.5.
                    Buchungszeile.Add("BET", Val(Replace(dr("amount"), ",", ".")))

                    Buchungszeile.Add("AuftrNr", dr("order-id").ToString)
                    ' Every new record is written with status text 1.
                    Buchungszeile.Add("Status", "1")

                    Try

                        ' Append opens a new record, and every field is set before Post. On any
                        ' exception, Cancel drops the half-filled record so the data set can
                        ' accept the next Append.
                        BPBankKontoAuszuege.Append()

                        BPBankKontoAuszuege.Fields.Item("HBk").Value = Val(Buchungszeile.Item("HBk"))
                        BPBankKontoAuszuege.Fields.Item("BchDat").AsDateTime = CType(Buchungszeile.Item("BchDat"), Date)
                        ' Without a licence the record is still posted, with amount 0 and the real
                        ' amount formatted to two decimals in front of the text. Its hash is
                        ' stored as well, so later runs find this row and don't book it again.
                        If Not Lizenz Then
                            BPBankKontoAuszuege.Fields.Item("TXT").AsString = "keine Lizenz:Betrag wäre: " & Format(CDbl(Buchungszeile.Item("BET")), "0.00") & vbNewLine & Buchungszeile.Item("TXT").ToString
                            BPBankKontoAuszuege.Fields.Item("BET").Value = 0
                        Else
                            BPBankKontoAuszuege.Fields.Item("TXT").AsString = Buchungszeile.Item("TXT").ToString
                            BPBankKontoAuszuege.Fields.Item("BET").Value = CDbl(Buchungszeile.Item("BET"))
                        End If

                        ' BKtoNr is written only when the booking type mapped to a non-zero
                        ' account; otherwise the field keeps the value Append gave it.
                        If Buchungszeile.Contains("BKtoNr") Then
                            BPBankKontoAuszuege.Fields.Item("BKtoNr").AsString = Buchungszeile.Item("BKtoNr").ToString
                        End If

                        BPBankKontoAuszuege.Fields.Item("AuftrNr").Text = Buchungszeile.Item("AuftrNr").ToString
                        ' The hash stored here is what the GotoKey lookup finds on later runs,
                        ' together with HBK.
                        BPBankKontoAuszuege.Fields.Item("Hash").AsString = Hashwert
                        BPBankKontoAuszuege.Fields.Item("Status").AsString = Buchungszeile.Item("Status").ToString
                        BPBankKontoAuszuege.Fields.Item("EmName").Text = "Amazon"

                        BPBankKontoAuszuege.Post()

                    Catch ex As Exception
                        Meldung = "Fehler beim Buchen der Zeile: " & HashwertZeile & " in BankKontoAuszuege: " & ex.Message
                        Protokoll.WriteErrorEntry(Meldung)
                        Mailsenden(Meldung)
                        Zeilenfehler = True
                        BPBankKontoAuszuege.Cancel()
                        GoTo NeueZeileL
                    End Try

                End If
NeueZeileL:
            Next


            'Datei lesen und danach verschieben.
            If Not Zeilenfehler Then
                ' A file is archived only when every row was found or booked and a licence is
                ' present. Otherwise it stays in the AZ folder and is read again next run, where
                ' its posted rows are found by hash and only the failed ones are retried.
                If Lizenz Then
                    Try
                        ' Delete and then move, as for skipped files; a failed move is only
                        ' reported, because the rows are already posted.
                        If System.IO.File.Exists(ArchivDateiname) Then System.IO.File.Delete(ArchivDateiname)
                    Catch ex As Exception
                        Meldung = "Es gab einen Fehler die Datei: " & ArchivDateiname & " im Zielordner zu löschen." & ex.Message
                        Protokoll.WriteErrorEntry(Meldung)
                        Mailsenden(Meldung)
                    End Try
                    Try
                        System.IO.File.Move(DateinameEingelesen, ArchivDateiname)
                        Meldung = "Die Datei wurde fehlerfrei eingelesen und wurde nun umkopiert: " & ArchivDateiname
                        Protokoll.WriteEntry(Meldung, 999)
                    Catch ex As Exception
                        Meldung = "Es gab einen Fehler beim Versuch die Datei: " & DateinameEingelesen & " nach: " & ArchivDateiname & " zu verschieben: " & ex.Message & vbNewLine & "Die Datei wurde aber korrekt eingelesen."
                        Protokoll.WriteErrorEntry(Meldung)
                        Mailsenden(Meldung)
                    End Try
                Else
                    Meldung = "Ohne gültige Lizenz wird die Datei nicht verschoben: " & DateinameEingelesen & " verschieben nach: " & ArchivDateiname
                    Protokoll.WriteEntry(Meldung, 999)
                End If

            Else
                Meldung = "Es gab einen Fehler diese Datei komplett einzulesen - sie wird beim nächsten Sync erneut geprüft!"
                Protokoll.WriteEntry(Meldung, 999)

            End If


NeueDateiL:
            ' Skipped and failed files also reach this marker, since every jump to NeueDateiL
            ' lands here.
            Protokoll.WriteEntry("***   DATEI WURDE BEARBEITET   ***", 999)
        Next
        '----------------------------------------------------------------------------------------
        ' Der nächste Dateiname in der Datei wird neu eingelesen
        '----------------------------------------------------------------------------------------


        '----------------------------------------------------------------------------------------
        'Das Programm ist fertig - nun noch das Logbuch wieder schließen!
        '----------------------------------------------------------------------------------------
EndeB:
        ' Releases the BpNT COM object; exceptions are swallowed so the log can still be closed,
        ' also on runs that never logged in.
        Try : BPAPP_ComObject_loeschen(True) : Catch : End Try

        Protokoll.WriteEntry("Das Programm wird beendet.", 999)
        Protokoll.Close()
        If ProtokollordnerÖffnen Then
            ' The folder goes to Explorer by name: a folder handed to Process.Start alone reaches
            ' no shell under Mono.
            mystartinfo.FileName = "explorer.exe"
            ' The path is wrapped in quotes so a base directory with spaces reaches Explorer as
            ' one argument.
            mystartinfo.Arguments = """" & AppDomain.CurrentDomain.BaseDirectory & "\" & "Protokoll" & """"
            mystartinfo.WindowStyle = ProcessWindowStyle.Normal
            Start(mystartinfo)
        End If

        End
    End Sub

    ''' <summary>
    ''' In dieser Funktion werden alle Angaben aus der INI-Datei aufgenommen.
    ''' </summary>
    ''' <returns>OK, wenn alles richtig eingelesen wurde - ansonst FALSE</returns>
    Public Function Iniladen() As String
        ' Reads LORVINEX.ini from the program folder into the module fields. Every INIRead call
        ' supplies a default for a missing entry, so only a missing file makes the function return
        ' FALSE.
        Dim INIAccess As New INIAccess
        Dim entschluesselt As String = ""

        'Hier sind jetzt alle Verzeichnisse zusammen mit dem Namen der INI-Datei
        Dim DateipfadName As String = AppDomain.CurrentDomain.BaseDirectory & "LORVINEX.ini"

        If Not File.Exists(DateipfadName) Then
            Protokoll.WriteEntry("Kann die INI Datei nicht finden: " & DateipfadName, 999)
            Return "FALSE"
        End If

        BPAnmeldename = INIAccess.INIRead(DateipfadName, "BPANMELDUNG", "ANMELDENAME", "<ANMELDENAME>")

        entschluesselt = INIAccess.INIRead(DateipfadName, "BPANMELDUNG", "KENNWORT", "")
        ' Encrypted ini values are decrypted with the key string that ValteNor's IniSpeichern
        ' encrypts them with; the licence file has its own key.
        entschluesselt = Text_Entschluesseln("<TEXT_SCHLUESSEL>", entschluesselt, True)
        BPKennwort = entschluesselt

        BPMandant = INIAccess.INIRead(DateipfadName, "BPANMELDUNG", "MANDANT", "<MANDANT>")
        BPFirmenname = INIAccess.INIRead(DateipfadName, "BPANMELDUNG", "FIRMENNAME", "<FIRMENNAME>")

        SMTPServer = INIAccess.INIRead(DateipfadName, "MAIL", "SERVER", "<MAILSERVERADRESSE>")
        SMTPAbsender = INIAccess.INIRead(DateipfadName, "MAIL", "ABSENDER", "<ABSENDER>")
        entschluesselt = INIAccess.INIRead(DateipfadName, "MAIL", "AUTHPASSWORD", "")
        entschluesselt = Text_Entschluesseln("<TEXT_SCHLUESSEL>", entschluesselt, True)
        SMTPAuthPassword = entschluesselt
        SMTPAuthUserName = INIAccess.INIRead(DateipfadName, "MAIL", "AUTHUSERNAME", "<BENUTZER>")
        SMTPEmpfaenger = INIAccess.INIRead(DateipfadName, "MAIL", "EMPFAENGER", "<EMPFÄNGER>")
        ' The port stays text here; Mailsenden converts it to a number each time it sends.
        SMTPPort = INIAccess.INIRead(DateipfadName, "MAIL", "PORT", "25")
        entschluesselt = INIAccess.INIRead(DateipfadName, "MAIL", "ERRORMAIL", "FALSE")
        ' Only TRUE, in any case and with surrounding spaces, switches error mails on; anything
        ' else, including the FALSE default, leaves them off.
        If entschluesselt.Trim.ToUpper = "TRUE" Then EmailNotice_Hard_Error = True Else EmailNotice_Hard_Error = False

        '**************************************************************************************************************

        OrdnerArchiv = INIAccess.INIRead(DateipfadName, "ORDNER", "ARCHIV", "C:\")
        ' With an entry missing, Main checks and searches C:\ instead.
        OrdnerAZ = INIAccess.INIRead(DateipfadName, "ORDNER", "AZ", "C:\")
        ' Main turns this text into HBK with Val minus 1, so it must begin with the bank number.
        Hausbank = INIAccess.INIRead(DateipfadName, "BANK", "BANKNUMMER", "-----")

        Dim Eintrag As String = ""
        Dim BuchungstypListe() As String
        ' BUCHUNGSTYP entries 0 to 30 are read, and from 31 on the entries up to the first empty
        ' one, as ValteNor writes them. Gaps up to 30 are allowed because an empty entry is just
        ' skipped.
        For l As Integer = 0 To Integer.MaxValue - 1
            ' Each entry is trimmed as a whole, but the parts after Split keep their own spaces,
            ' so spaces around the comma become part of the type or the account.
            Eintrag = INIAccess.INIRead(DateipfadName, "BUCHUNGSTYP", l.ToString, "").Trim
            If Eintrag = "" AndAlso l > 30 Then Exit For
            If Eintrag = "" Then
                GoTo NurAufundAblesenL
            End If
            ' Entries without a comma are reported and skipped. Otherwise the text before the
            ' first comma becomes the type and the text up to the next comma the account, so
            ' Commission,1234 maps Commission to 1234.
            If InStr(Eintrag, ",") = 0 Then
                Meldung = "Es wurde ein Buchungstyp eingelesen, der nicht das richtige Format mit Typ Komma Konto hat: " & Eintrag & " dieser Buchungstyp wird übersprungen."
                Protokoll.WriteErrorEntry(Meldung)
                Mailsenden(Meldung)
                GoTo NurAufundAblesenL
            Else
                BuchungstypListe = Eintrag.Split(",")
                If Not BuchungstypHash.Contains(BuchungstypListe(0)) Then
                    BuchungstypHash.Add(BuchungstypListe(0), BuchungstypListe(1))
                End If
            End If
NurAufundAblesenL:
        Next

        entschluesselt = INIAccess.INIRead(DateipfadName, "ALLGEMEIN", "OPENPROTOKOLLORDNER", "FALSE")
        ' Same TRUE rule as ERRORMAIL: anything else leaves the log folder closed after the run.
        If entschluesselt.Trim.ToUpper = "TRUE" Then ProtokollordnerÖffnen = True Else ProtokollordnerÖffnen = False

        Return "OK"

    End Function


    ''' <summary>
    ''' Hands the text and the program name to SendSMTPeMail, but only when ERRORMAIL is on. It
    ''' returns OK in every case, so callers can't tell whether a mail was sent; a send failure only
    ''' reaches the log.
    ''' </summary>
    Public Function Mailsenden(ByVal Mailtext As String) As String
        Const ProgList_Const As String = "BRIVALIA"
        Const KeinFehler As String = "Mail wurde verschickt."
        Dim SMTPErrormessage As String = ""

        If Not EmailNotice_Hard_Error Then Return "OK"


        ' The PORT text is converted with IntegerNotDBNull, with 25 given as the second argument.
        SMTPErrormessage = SendSMTPeMail(SMTPEmpfaenger, SMTPAbsender, ProgList_Const, Mailtext, SMTPServer, 1, Nothing, SMTPAuthUserName, SMTPAuthPassword, IntegerNotDBNull(SMTPPort, 25), "")


        ' Any result other than the exact success text counts as an error and is written to the
        ' log.
        If SMTPErrormessage <> KeinFehler Then Protokoll.WriteErrorEntry(SMTPErrormessage)

        Return "OK"


    End Function

    ''' <summary>
    ''' Compares the decrypted licence file with the customer data in BPKundendaten and sets the
    ''' shared Lizenz flag. Main reads Lizenz, not this return value, which is False only when
    ''' fetching the customer data fails.
    ''' </summary>
    Public Function Lizenzcheck() As Boolean
        Const LizenzName As String = "BRIVALIA.CS"
        Const NoError As Boolean = True
        Dim Retour As Boolean = NoError
        Dim LizenzPfad As String = AppDomain.CurrentDomain.BaseDirectory & LizenzName
        Dim LizenzInhalt As String = ""
        Dim ProjektLizenz As Boolean = False

        Dim Versionsname As String = ""
        Dim AppFirmenname As String = ""
        Dim AppPostleitzahl As String = ""
        Dim AppKundenNummer As String = ""
        Dim AppPosition As Integer = 0
        Dim DemoKd As String = ""

        Dim ZulässigesEndedatum As String = ""
        Dim BRIVALIAVersion As String

        ' Customer data is fetched only while its Version is still empty; on failure, Lizenz is
        ' set to False and the function returns before the licence file is read.
        If BPKundendaten.Version = "" Then
            Versionsname = BPgetKundendaten()
            If Versionsname <> "OK" Then
                Meldung = "Fehler beim Ermitteln der büro+ Lizenzdaten: " & Versionsname
                Protokoll.WriteEntry(Meldung, 999)
                Mailsenden(Meldung)
                Lizenz = False
                Return False
            End If
        End If

        Retour = NoError
        Dim FirmenFehler As Boolean = False
        Dim PLZFehler As Boolean = False
        Dim KundennummerFehler As Boolean = False
        Dim EndedatumFehler As Boolean = False
        Dim ZeitSchluesselFehler As Boolean = False

        ' Starts as demo, so every jump to the error label leaves the demo flag set.
        BRIVALIALizenz.IST_Demoversion = True

        ' A missing file reaches the error label with all mismatch flags False, so no comparison
        ' table is logged; only Lizenz becomes False.
        If Not File.Exists(LizenzPfad) Then
            Meldung = "Es wurde keine Lizenzdatei gefunden. Die Lizenz muss als Datei so abgespeichert werden:" & LizenzPfad
            Protokoll.WriteErrorEntry(Meldung)
            Mailsenden(Meldung)
            GoTo FehleranOutputunddanach
        Else
            ' The whole file is read and decrypted with Lizenzschlüssel into lines of label and
            ' value.
            LizenzInhalt = My.Computer.FileSystem.ReadAllText(LizenzPfad)
            'Dieser Code ist nur richtig, wenn die Lizenzdatei so erstellt wurde, wie es seit ungefähr 2012 der Fall ist.)
            LizenzInhalt = Text_Entschluesseln(Lizenzschlüssel, LizenzInhalt, True)
        End If

        'FIRMENNAME:
        AppPosition = InStr(LizenzInhalt, "FIRMENNAME:")
        ' A value runs from just after its label to the next CR (Chr(13)), so FIRMENNAME:ABC
        ' followed by CR LF gives ABC. The comparison is exact and case-sensitive, and this label,
        ' like the postal code, customer number, end date and DEMO labels, needs a CR after its
        ' value.
        If AppPosition > 0 Then
            AppFirmenname = Mid(LizenzInhalt, AppPosition + Len("FIRMENNAME:"))
            AppPosition = InStr(AppFirmenname, Chr(13))
            AppFirmenname = Left(AppFirmenname, AppPosition - 1)
            If AppFirmenname <> StringNOTDBNull(BPKundendaten.Firmenname, "") Then
                FirmenFehler = True
            End If
        Else
            FirmenFehler = True
        End If


        'POSTLEITZAHL:
        AppPosition = InStr(LizenzInhalt, "POSTLEITZAHL:")
        If AppPosition > 0 Then
            AppPostleitzahl = Mid(LizenzInhalt, AppPosition + Len("POSTLEITZAHL:"))
            AppPosition = InStr(AppPostleitzahl, Chr(13))
            AppPostleitzahl = Left(AppPostleitzahl, AppPosition - 1)
            If AppPostleitzahl <> StringNOTDBNull(BPKundendaten.Postleitzahl, "") Then
                PLZFehler = True
            End If
        Else
            PLZFehler = True
        End If


        'KUNDENNUMMER:
        AppPosition = InStr(LizenzInhalt, "KUNDENNUMMER:")
        If AppPosition > 0 Then
            AppKundenNummer = Mid(LizenzInhalt, AppPosition + Len("KUNDENNUMMER:"))
            AppPosition = InStr(AppKundenNummer, Chr(13))
            AppKundenNummer = Left(AppKundenNummer, AppPosition - 1)
            If AppKundenNummer <> StringNOTDBNull(BPKundendaten.Kundennummer, "") Then
                KundennummerFehler = True
            End If
        Else
            KundennummerFehler = True
        End If


        'ENDEDATUM:
        'Dieses Datum sollte mit Erscheinen die Sperre starten.
        AppPosition = InStr(LizenzInhalt, "ENDEDATUM:")
        ' An empty value counts as a failure without any message of its own.
        If AppPosition > 0 Then
            ZulässigesEndedatum = Mid(LizenzInhalt, AppPosition + Len("ENDEDATUM:"))
            AppPosition = InStr(ZulässigesEndedatum, Chr(13))
            ZulässigesEndedatum = Left(ZulässigesEndedatum, AppPosition - 1)
            If Len(ZulässigesEndedatum) = 0 Then
                EndedatumFehler = True
            Else
                ' DateValue reads the text with the current culture. Adding one day keeps an end
                ' date valid through that whole day; the check fails from the following midnight
                ' on.
                If DateAdd(DateInterval.Day, 1, DateValue(ZulässigesEndedatum)) < Date.Now Then
                    Meldung = "Die Lizenz vom LORVINEX ist abgelaufen - das Programm startet im DEMO Modus!"
                    Protokoll.WriteErrorEntry(Meldung)
                    Mailsenden(Meldung)
                    Lizenz = False
                    EndedatumFehler = True
                End If
                ' The text is converted to the Date field implicitly, and it is stored even when
                ' the licence has expired.
                BRIVALIALizenz.Endedatum = ZulässigesEndedatum
            End If
        Else
            EndedatumFehler = True
        End If

        'CSAZZVERSION:
        AppPosition = InStr(LizenzInhalt, "MINDESTVERSION:")
        BRIVALIAVersion = ""
        If AppPosition > 0 Then
            BRIVALIAVersion = Mid(LizenzInhalt, AppPosition + Len("MINDESTVERSION:"))
            AppPosition = InStr(BRIVALIAVersion, Chr(13))
            If AppPosition > 0 Then BRIVALIAVersion = Left(BRIVALIAVersion, AppPosition - 1)
            BRIVALIALizenz.Mindestversion = Val(BRIVALIAVersion)
        Else
            BRIVALIALizenz.Mindestversion = 1000
        End If


        ' All four flags were computed above; these gates only decide whether to jump to the error
        ' label, and the first one set does so.
        If FirmenFehler Then
            GoTo FehleranOutputunddanach
        End If
        'Einmal kann es notwendig sein, die Firma vom BRIVALIA zu wechseln. Normal passen die Firmennamen aber überein.

        If PLZFehler Then
            GoTo FehleranOutputunddanach
        End If

        If KundennummerFehler Then
            GoTo FehleranOutputunddanach
        End If

        If EndedatumFehler Then
            GoTo FehleranOutputunddanach
        End If

        'Das Programm scheint OK zu sein!

        'Ist es komplett freigegeben?
        BRIVALIALizenz.IST_Demoversion = False
        AppPosition = InStr(LizenzInhalt, "DEMO:")
        If AppPosition > 0 Then
            DemoKd = Mid(LizenzInhalt, AppPosition + Len("DEMO:"))
            AppPosition = InStr(DemoKd, Chr(13))
            DemoKd = Left(DemoKd, AppPosition - 1)
            If DemoKd = "JA" Then BRIVALIALizenz.IST_Demoversion = True
        End If
        Lizenz = True
        GoTo LizenzcheckfunktionENDe


FehleranOutputunddanach:

        ' The comparison table is built only for identity mismatches; an expired end date was
        ' reported above, and a missing one is not reported at all.
        If PLZFehler Or KundennummerFehler Or FirmenFehler Then
            Meldung = "Die Lizenzdatei passt nicht zu den Kundendaten im büro+" & vbCr
            Meldung &= "Folgende Informationen sind hinterlegt:" & vbCr
            Meldung &= "Die zusätzlichen * Zeichen dienen nur der Abgrenzung um eventuell Leerzeichen zu finden." & vbCr
            Meldung &= "Lizenzdatei" & Space(40) & "büro+ Kundendaten" & vbCr
            Meldung &= "-------------" & Space(40) & "-------------------------" & vbCr
            Meldung &= "*" & AppKundenNummer & "*" & Space(47) & "*" & BPKundendaten.Kundennummer & "*" & vbCr
            Meldung &= "*" & AppPostleitzahl & "*" & Space(47) & "*" & BPKundendaten.Postleitzahl & "*" & vbCr
            Meldung &= "*" & AppFirmenname & "*" & Space(10) & "*" & BPKundendaten.Firmenname & "*" & vbCr
            Protokoll.WriteEntry("Lizenzcheck: " & Meldung, 999)
            Mailsenden(Meldung)
        End If

        'Demostatn rein:
        Lizenz = False

LizenzcheckfunktionENDe:
        ' Retour keeps its starting value on every path that reaches this label, so these paths
        ' return True whether or not the licence was accepted.
        Return Retour

    End Function

End Module
