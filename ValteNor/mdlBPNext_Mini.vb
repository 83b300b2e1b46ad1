''' <summary>
''' Opens, holds and closes one shared BpNT application session for the rest of the program.
''' BPInitialisieren first tears down any earlier object through BPAPP_ComObject_loeschen. It then
''' creates a new BPApp, sets its request timing, logs in with Init and selects the Mandant. Only
''' after that does it set BP_ist_initialisiert, which later tells BPAPP_ComObject_loeschen whether
''' datasets must be released and LogOff called before the object itself is released.
''' BPgetKundendaten works apart from BPApp with its own short-lived application object, and fills
''' the shared BPKundendaten structure. Both functions return "OK" or the error text.
''' </summary>
Module mdlBPNext_Mini

    ''' <summary>
    ''' Program name that both functions put into the error text they return.
    ''' </summary>
    Public BPProgrammversion As String = "büro+"

    ''' <summary>
    ''' Filled by BPgetKundendaten: GetKundendaten supplies the first three fields and GetVersion
    ''' supplies Version; after a failure, fields set before it keep their values.
    ''' </summary>
    Public BPKundendaten As BPKundendatenStruktur

    Public Structure BPKundendatenStruktur
        ''' <summary>
        ''' These three fields have no As clause, so they are declared as Object.
        ''' </summary>
        Dim Kundennummer
        Dim Firmenname
        Dim Postleitzahl
        Dim Version As String
    End Structure

    ''' <summary>
    ''' Set to True only at the very end of a successful BPInitialisieren; while it is True,
    ''' BPAPP_ComObject_loeschen also releases datasets and calls LogOff.
    ''' </summary>
    Public BP_ist_initialisiert As Boolean = False

    ''' <summary>
    ''' Created when the module is first used; BPInitialisieren replaces it on each call and
    ''' BPAPP_ComObject_loeschen leaves it Nothing, so BPInitialisieren must run again before BPApp
    ''' is used after a teardown.
    ''' </summary>
    Public BPApp As New BpNT.Application

    ''' <summary>
    ''' Each step has its own Try, so a failing step does not stop the later ones; WriteToProtocol =
    ''' False suppresses every log entry, as BPInitialisieren does for its silent pre-clean.
    ''' </summary>
    Public Sub BPAPP_ComObject_loeschen(Optional ByVal WriteToProtocol As Boolean = True)

        Dim BPApp_Dataset As BpNT.AutoDataSetInfo

        If Not IsNothing(Protokoll) Then
            If WriteToProtocol Then Protokoll.WriteEntry("Alle COM Verbindungen werden freigegeben...", 999)
        End If

        If BP_ist_initialisiert Then

            If Not IsNothing(BPApp) Then

                Try 'zuerst einmal probieren, ob der Kontext bereits geschlossen wurde - denn dann läuft es nachher ganz anders ab.
                    ' Each dataset wrapper listed in DataSetInfos is released separately before
                    ' LogOff, so no dataset reference is left when the session ends.
                    For Each BPApp_Dataset In BPApp.DataSetInfos
                        If Not IsNothing(BPApp_Dataset) Then
                            Runtime.InteropServices.Marshal.ReleaseComObject(BPApp_Dataset)
                            BPApp_Dataset = Nothing
                        End If
                    Next

                    If Not IsNothing(Protokoll) Then
                        If WriteToProtocol Then Protokoll.WriteEntry("Alle Datasets wurden geschlossen.", 999)
                    End If

                Catch ex As Exception
                    ' Errors whose text contains "nicht initialisiert" are expected when no
                    ' context exists and are dropped without logging.
                    If Not ex.Message.Contains("nicht initialisiert") Then
                        If Not IsNothing(Protokoll) Then
                            If WriteToProtocol Then Protokoll.WriteEntry("Problem beim Schließen (1a): " & ex.Message, 999)
                        End If

                    End If
                End Try

            End If

            If Not IsNothing(BPApp) Then
                Try

                    ' Runs even when releasing the datasets failed, because that failure was
                    ' already caught above.
                    BPApp.LogOff()

                    If Not IsNothing(Protokoll) Then
                        If WriteToProtocol Then Protokoll.WriteEntry("BPAPP: Logoff wurde durchgeführt.", 999)
                    End If

                Catch ex As Exception

                    ' wenn der Kontext überhaupt eingerichtet und initialisiert wurde.
                    If Not ex.Message.Contains("nicht initialisiert") And Not ex.Message.Contains("Kein Mandant") Then
                        ' wird bei nicht-initialisierten Fällen die Exception geworfen
                        If Not IsNothing(Protokoll) Then
                            If WriteToProtocol Then Protokoll.WriteEntry("Problem beim Schließen (1b): " & ex.Message, 999)
                        End If
                    End If
                End Try

            End If

        End If

        Try
            ' Only generation 0 is collected, then the code waits for pending finalizers, so
            ' wrappers that are already unreachable are finalised before BPApp itself is released.
            GC.Collect(0)
            GC.WaitForPendingFinalizers()

        Catch ex As Exception
            If Not IsNothing(Protokoll) Then
                If WriteToProtocol Then Protokoll.WriteEntry("Problem beim Schließen (1c): " & ex.Message, 999)
            End If

        End Try


        ' This block runs whether or not the flag is set, so the object made when the module
        ' loaded is also released; Finally sets BPApp to Nothing even when the release throws.
        If Not IsNothing(BPApp) Then
            Try
                Runtime.InteropServices.Marshal.ReleaseComObject(BPApp)
            Catch ex As Exception
                If Not ex.Message.Contains("nicht initialisiert") Then
                    If Not IsNothing(Protokoll) Then
                        If WriteToProtocol Then Protokoll.WriteEntry("Problem beim Schließen (1d): " & ex.Message, 999)
                    End If
                End If
            Finally
                BPApp = Nothing
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Uses its own application object and never touches BPApp or BP_ist_initialisiert; it returns
    ''' "OK" on success or the error text, which it also logs.
    ''' </summary>
    Public Function BPgetKundendaten() As String
        Dim BPKundendatenapp As New BpNT.Application
        'Anmeldung als Admin
        Try
            BPKundendatenapp.Init("GetKundendaten", "", "", "")
        Catch ex As Exception
            'Anmeldung als Admin nicht möglich
            Meldung = "Modul: BPgetKundendaten: Bei dem Versuch die Kundendaten aus " & BPProgrammversion & " zu ermitteln ist ein Fehler aufgetreten: " & vbCrLf
            Meldung = Meldung & ex.Message
            If Not IsNothing(Protokoll) Then Protokoll.WriteErrorEntry(Meldung)
            ' Init failed here, so no LogOff is attempted; the later failure paths do log off
            ' first, ignoring any error, before they release the object.
            Runtime.InteropServices.Marshal.ReleaseComObject(BPKundendatenapp)
            If Not IsNothing(BPKundendatenapp) Then BPKundendatenapp = Nothing
            Return Meldung
        End Try

        Try
            ' The three values are written straight into the fields of the shared BPKundendaten
            ' structure.
            BPKundendatenapp.GetKundendaten(BPKundendaten.Kundennummer, BPKundendaten.Firmenname, BPKundendaten.Postleitzahl)
        Catch ex As Exception
            Meldung = "Modul: BPgetKundendaten: Ein Fehler ist aufgetreten bei BPKundendatenapp.GetKundendaten" & vbCrLf & ex.Message
            If Not IsNothing(Protokoll) Then Protokoll.WriteErrorEntry(Meldung)
            Try : BPKundendatenapp.LogOff() : Catch : End Try
            Runtime.InteropServices.Marshal.ReleaseComObject(BPKundendatenapp)
            If Not IsNothing(BPKundendatenapp) Then BPKundendatenapp = Nothing
            Return Meldung
        End Try
        Try
            BPKundendaten.Version = BPKundendatenapp.GetVersion
        Catch ex As Exception
            ' Unlike the two failures above, this one is logged with WriteEntry, not
            ' WriteErrorEntry.
            Meldung = "Modul: BPgetKundendaten: Ein Fehler ist aufgetreten bei BPKundendatenapp.GetVersion" & vbCrLf & ex.Message
            If Not IsNothing(Protokoll) Then Protokoll.WriteEntry("BPgetKundendaten: " & Meldung, 999)
            Try : BPKundendatenapp.LogOff() : Catch : End Try
            Runtime.InteropServices.Marshal.ReleaseComObject(BPKundendatenapp)
            If Not IsNothing(BPKundendatenapp) Then BPKundendatenapp = Nothing
            Return Meldung
        End Try

        ' The session that Init opened is closed before the object is released.
        Try : BPKundendatenapp.LogOff() : Catch : End Try
        Try
            ' Collect, wait for finalizers, collect again: the second pass reclaims objects whose
            ' finalizers only ran during the wait; if ReleaseComObject then throws, the error text
            ' is returned, but Finally still clears the variable.
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()

            Runtime.InteropServices.Marshal.ReleaseComObject(BPKundendatenapp)

        Catch ex As Exception
            Meldung = "Modul: BPgetKundendaten: Ein Fehler ist aufgetreten bei ReleaseCom: " & ex.Message
            If Not IsNothing(Protokoll) Then Protokoll.WriteEntry("BPgetKundendaten: " & Meldung, 999)
            Return Meldung
        Finally
            BPKundendatenapp = Nothing
        End Try

        Return "OK"

    End Function

    ''' <summary>
    ''' Returns "OK" only after Init and SelectMand have both succeeded; on any failure it logs the
    ''' error text, tears the object down and returns that text.
    ''' </summary>
    Public Function BPInitialisieren(ByVal BPBenutzername As String, ByVal BPKennwort As String, ByVal BPMandant As String, ByVal BPFirmenname As String, Optional ByVal Anwendung As String = "NEXT") As String
        'gibt die Meldung zurück, falls das nicht geklappt hat!
        Dim BPEx As Exception

        Try
            ' The application object of an earlier login, or the one made when the module loaded,
            ' is released before it is replaced.
            BPAPP_ComObject_loeschen(False)
            BPApp = New BpNT.Application()
        Catch ex As Exception
            Meldung = "Bei dem Versuch eine Ammeldung an " & BPProgrammversion & " herzustellen ist ein Fehler aufgetreten: " & vbCrLf
            Meldung = Meldung & ex.Message & vbCrLf
            Protokoll.WriteEntry("BPInitialisieren: " & Meldung, 999) 'für BP Version muss auch Protkoll-Eintrag gehen
            BPAPP_ComObject_loeschen()
            Return Meldung
        End Try

        BPApp.RequestTimeOut = 5000 '5 Sek; Anwort abwarten
        BPApp.RequestRetryCount = 60 ' 60 Anfragen - 5 Minuten

        Err.Clear()

        'Anmeldung als Admin
        Try
            ' The company name goes first, the second argument stays empty, and the user name and
            ' password follow.
            BPApp.Init(BPFirmenname, "", BPBenutzername, BPKennwort)
            Try
                Protokoll.WriteEntry("Anmeldedaten für büro+ wurden verwendet.", 999)
            Catch ex As Exception

            End Try

        Catch ex As Exception
            'Anmeldung als Admin nicht möglich
            Meldung = "Bei dem Versuch eine Ammeldung an " & BPProgrammversion & " herzustellen ist ein Fehler aufgetreten: " & vbCrLf & vbCrLf
            Meldung = Meldung & "Prüfen Sie, ob büro+ als Anwendung auf diesem PC korrekt startet!" & vbCrLf & vbCrLf
            Meldung = Meldung & ex.Message & vbCrLf
            Meldung = Meldung & "Sind evtl. alle BPNexT Benutzerlizenzen verbraucht?"
            Try
                Protokoll.WriteEntry("BPInitialisieren: " & Meldung, 999)
            Catch ex2 As Exception

            End Try
            ' While the flag is not set, BPAPP_ComObject_loeschen skips dataset release and LogOff
            ' and only collects and releases the object.
            BPAPP_ComObject_loeschen()
            Return Meldung
        End Try

        'Mandant auswählen
        Try
            BPApp.SelectMand(BPMandant)
        Catch ex As Exception
            'Anmeldung geht nicht:
            Meldung = "Bei dem Versuch eine Anmeldung an " & BPProgrammversion & " an den Mandant: " & BPMandant & " herzustellen ist ein Fehler aufgetreten: " & vbCrLf
            Meldung = Meldung & ex.Message

            ' The hint about manual login is added only when the error text contains this phrase;
            ' InStr is 1-based, so any value above 0 means it was found.
            If InStr(Meldung, "Abweichende Dateibeschreibungen") > 0 Then
                Meldung = Meldung & vbCrLf
                Meldung = Meldung & "Hinweis: Wenn Sie das " & BPProgrammversion & " aktualisiert haben, dann müssen Sie sich zunächst manuell bei diesem Mandanten anmelden, weil dann Datenbankänderungen vorgenommen werden."
            End If
            Try
                Protokoll.WriteEntry("BPInitialisieren: " & Meldung, 999)
            Catch ex2 As Exception
            End Try

            ' Init has logged in, so the session is closed here: BP_ist_initialisiert is not yet
            ' set for BPAPP_ComObject_loeschen to do it.
            Try : BPApp.LogOff() : Catch : End Try
            BPAPP_ComObject_loeschen()
            Return Meldung
        End Try

        'Versionsabfrage
        Try

            ' Meldung holds the version text only for the log; a failed version query is ignored
            ' and does not stop the login from counting as successful.
            Meldung = BPApp.GetVersionEx()
            Try
                Protokoll.WriteEntry("büro+ Version: " & Meldung, 999)
            Catch ex As Exception

            End Try

        Catch BPEx
            'nothing
        End Try

        'Wenn wir hier angekommen sind, war die Anmeldung erfolgreich!
        BPInitialisieren = "OK"
        ' Set only here, after Init and SelectMand have succeeded; no failure path above reaches
        ' this line.
        BP_ist_initialisiert = True

    End Function

End Module
