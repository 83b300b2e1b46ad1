Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>The jobs that run through büro+ (its stand-in): booking, login, house banks, customer data.</summary>
Module TestsBueroPlus

    ''' <summary>
    ''' Twenty-four tab-separated column names; each line below puts its values in the same
    ''' positions, so empty fields show as runs of tabs.
    ''' </summary>
    Const Kopf As String = "settlement-id	settlement-start-date	settlement-end-date	deposit-date	total-amount	currency	transaction-type	order-id	merchant-order-id	adjustment-id	shipment-id	marketplace-name	amount-type	amount-description	amount	fulfillment-id	posted-date	posted-date-time	order-item-code	merchant-order-item-id	merchant-adjustment-item-id	sku	quantity-purchased	promotion-id"
    ''' <summary>
    ''' Summary line with only the first six columns, settlement id through currency.
    ''' </summary>
    Const Summe As String = "4711	01.12.2026	14.12.2026	15.12.2026	16,99	EUR"
    ''' <summary>
    ''' A sale on order 302-1 with amount-description Principal and amount 19,99, whose hash text is
    ''' 302-1Principal19,99.
    ''' </summary>
    Const Verkauf As String = "4711						Order	302-1	M1		S1	amazon.de	ItemPrice	Principal	19,99	AFN	10.12.2026	10.12.2026 10:11:12 UTC				SKU1	1	"
    ''' <summary>A second line item of the same order at the same price: same order, description and amount.</summary>
    Const Verkauf2 As String = "4711						Order	302-1	M1		S1	amazon.de	ItemPrice	Principal	19,99	AFN	10.12.2026	10.12.2026 10:11:12 UTC				SKU2	1	"
    ''' <summary>
    ''' Posted-date-time is empty here, so the run must report this line as unreadable and book
    ''' nothing for it.
    ''' </summary>
    Const OhneDatum As String = "4711						Order	303-1	M2		S2	amazon.de	ItemPrice	Principal	5,00	AFN	10.12.2026					SKU3	1	"
    ''' <summary>
    ''' A fee on the same order with amount-description Commission and promotion-id P7 in the last
    ''' column.
    ''' </summary>
    Const Gebuehr As String = "4711						Order	302-1	M1		S1	amazon.de	ItemFees	Commission	-3,00	AFN	10.12.2026	10.12.2026 10:11:12 UTC				SKU1	1	P7"

    ''' <summary>Writes LORVINEX.ini through ValteNor's own IniSpeichern, as a user saves it.</summary>
    Friend Sub SaveSettings(kennwort As String, Optional bankwahl As String = "2 - Amazon Zahlungen")
        Dim form = OpenValteNor()
        form.txtBPAnmeldename.Text = "Admin"
        form.txtBPKennwort.Text = kennwort
        form.txtBPMandant.Text = "MUSTER"
        form.txtBPFirmenname.Text = "Musterfirma GmbH"
        ' Both folders are created under the work folder, which Reset recreates before each test.
        form.txtOrdnerAZ.Text = Ordner("az")
        form.txtOrdnerArchiv.Text = Ordner("archiv")
        ' The combo must be enabled for BANKNUMMER to be written, as
        ' BankNumberIsWrittenOnlyAfterTestWithNumericChoice checks.
        form.ComboHausbank.Enabled = True
        form.ComboHausbank.Text = bankwahl
        ' 31 other types come first, so the two that the bookings use stand beyond key 30.
        For i = 1 To 31 : form.DGVBuchungstypen.Rows.Add("Typ" & i, "0", "") : Next
        ' Principal books to account 8400, while Commission keeps account 0, which the booking
        ' test expects to leave BKtoNr empty.
        form.DGVBuchungstypen.Rows.Add("Principal", "8400", "VKPreis")
        form.DGVBuchungstypen.Rows.Add("Commission", "0", "Provision")
        CloseValteNor(form)
    End Sub

    Friend Function Settlement(name As String, ParamArray lines() As String) As String
        ' Settlement files go into az/2026, one level below the configured folder.
        Dim file = Path.Combine(Ordner("az/2026"), name)
        IO.File.WriteAllLines(file, lines)
        Return file
    End Function

    ''' <summary>
    ''' Reads the data file that Reset copies from the sample; until a booking creates the
    ''' BankKontoAuszuege table there are no rows, so an empty array means nothing was booked.
    ''' </summary>
    Friend Function Buchungen() As DataRow()
        Dim data As New DataSet
        data.ReadXml(Folder & "BpNT.Daten.xml")
        If Not data.Tables.Contains("BankKontoAuszuege") Then Return {}
        Return data.Tables("BankKontoAuszuege").Rows.Cast(Of DataRow).ToArray()
    End Function

    Friend Function Md5Hex(text As String) As String
        ' Uppercase two-digit hex of the MD5 of the ASCII bytes; characters outside ASCII become
        ' question marks before hashing.
        Return String.Concat(Security.Cryptography.MD5.Create().ComputeHash(Encoding.ASCII.GetBytes(text)).Select(Function(b) b.ToString("X2")))
    End Function

    Public Sub BrivaliaBooksEachRowOnceWithoutLicence()
        SaveSettings("geheim")
        ' The first file holds a sale, a fee and a second identical sale, and the other file holds
        ' only the line without a date.
        Dim file = Settlement("x_settlement_1.txt", Kopf, Summe, Verkauf, Gebuehr, Verkauf2)
        Settlement("z_settlement_3.txt", Kopf, Summe, OhneDatum)

        Dim text = RunBrivalia()
        CheckContains(text, "Anmeldedaten für büro+ wurden verwendet.")
        CheckContains(text, "Es wurde keine Lizenzdatei gefunden.")
        CheckContains(text, "Ohne gültige Lizenz wird die Datei nicht verschoben")
        CheckContains(text, "Das Datum (posted-date-time) der Zeile: 303-1Principal5,00 kann nicht gelesen werden")
        CheckContains(text, "Das Programm wird beendet.")
        Check(Not text.Contains("Problem beim Schließen (1b)") AndAlso Not text.Contains("Problem beim Schließen (1d)"), text)
        Check(IO.File.Exists(file), "file moved without licence")

        Dim rows = Buchungen()
        ' The three rows are both sales and the fee: Verkauf2 must be booked although its hash
        ' text equals the first sale's, and the dateless line must not be booked.
        Check(rows.Length = 3, rows.Length & " bookings")
        Dim v = rows(0)
        ' Without a licence, BET must be 0 and the would-be amount must move into TXT, while
        ' BchDat must be the sale's day.
        Check(CInt(v("HBk")) = 1 AndAlso CDate(v("BchDat")) = #12/10/2026# AndAlso CDbl(v("BET")) = 0, "HBk, BchDat or BET")
        Check(CStr(v("TXT")).StartsWith("keine Lizenz:Betrag wäre: 19,99" & vbCrLf & "OrderID: 302-1" & vbCrLf & "Merchant-Order-ID: M1" & vbCrLf & "Shipment-ID: S1" & vbCrLf & "Posted-Date-Time: 10.12.2026 10:11:12 UTC"), CStr(v("TXT")))
        ' TXT must end with the source file's name, so each booking points back to its file.
        Check(CStr(v("TXT")).EndsWith("x_settlement_1.txt"), "file name in TXT")
        Check(CStr(v("BKtoNr")) = "8400" AndAlso CStr(v("AuftrNr")) = "302-1" AndAlso CStr(v("Status")) = "1" AndAlso CStr(v("EmName")) = "Amazon", "BKtoNr, AuftrNr, Status or EmName")
        ' The stored hash must equal Md5Hex of order id, description and amount joined without
        ' separators.
        Check(CStr(v("Hash")) = Md5Hex("302-1Principal19,99"), "Hash")
        ' rows(1) is the fee: account 0 leaves BKtoNr as DBNull, and the promotion id appears in
        ' TXT.
        Check(rows(1)("BKtoNr") Is DBNull.Value AndAlso CStr(rows(1)("TXT")).Contains("Promotion-ID: P7"), "account 0 books no BKtoNr")

        ' The files are still in place because nothing was moved, so the second run must report
        ' each line as already present and add no booking.
        text = RunBrivalia()
        CheckContains(text, "Diese Zeile gibt es bereits: 302-1Principal19,99")
        Check(Buchungen().Length = 3, "booked twice")
    End Sub

    ''' <summary>
    ''' The file has settlement-id, order-id and amount but no amount-description column.
    ''' </summary>
    Public Sub BrivaliaMovesFileWithoutAmountDescriptionUnread()
        SaveSettings("geheim")
        Dim file = Settlement("y_settlement_2.txt", "settlement-id	order-id	amount", "4711", "4711	302-1	19,99")
        CheckContains(RunBrivalia(), "ist möglicherweise eine Amazon Datei für die Zahlungsübersicht")
        ' Unlike the unlicensed bookings above, this file must be moved into the archive even
        ' without a licence, and nothing from it may be booked.
        Check(Not IO.File.Exists(file) AndAlso IO.File.Exists(Path.Combine(Arbeit, "archiv", "y_settlement_2.txt")), "not moved to the archive")
        Check(Buchungen().Length = 0, "booked")
    End Sub

    Public Sub BrivaliaStopsAtWrongPassword()
        ' The saved password differs from the one the other tests book with, so the login must
        ' fail before any line is booked.
        SaveSettings("falsch")
        Settlement("x_settlement_1.txt", Kopf, Summe, Verkauf)
        Dim text = RunBrivalia()
        CheckContains(text, "Fehler beim BPInitialisieren!")
        CheckContains(text, "Benutzername oder Kennwort ist falsch")
        Check(Buchungen().Length = 0, "booked")
    End Sub

    Public Sub ValteNorTestListsHouseBanksAndSelectsStoredOne()
        SaveSettings("geheim")
        Dim form = OpenValteNor()
        ' Before the test button is clicked, the combo shows only the stored number 2, not the
        ' full item text.
        Check(form.ComboHausbank.Text = "2", "stored BANKNUMMER not loaded: " & form.ComboHausbank.Text)
        ' The test button must log in, fill the combo with the house banks and select the item
        ' whose number matches the stored one.
        form.cmdBPTest.PerformClick()
        Check(String.Join(";", form.ComboHausbank.Items.Cast(Of Object)) = "1 - Sparkasse Musterstadt;2 - Amazon Zahlungen", "items")
        Check(form.ComboHausbank.SelectedIndex = 1 AndAlso form.ComboHausbank.Enabled AndAlso form.txtBPKennwort.BackColor = Color.LightGreen, "stored bank not selected")
        CloseValteNor(form)

        form = OpenValteNor()
        ' The test button must use the wrong password as typed, without it being saved first.
        form.txtBPKennwort.Text = "falsch"
        CheckContains(Dialogs(Sub() form.cmdBPTest.PerformClick()), "Benutzername oder Kennwort ist falsch")
        ' A failed login must mark both login fields pink and leave the combo disabled.
        Check(form.txtBPKennwort.BackColor = Color.LightPink AndAlso form.txtBPMandant.BackColor = Color.LightPink AndAlso Not form.ComboHausbank.Enabled, "not pink")
        CloseValteNor(form)
    End Sub

    Public Sub ValteNorFetchesCompanyName()
        Dim form = OpenValteNor()
        ' No ini exists after Reset, so the name must come from the data file alone.
        form.cmdBPFirmenname.PerformClick()
        Check(form.txtBPFirmenname.Text = "Musterfirma GmbH", form.txtBPFirmenname.Text)
        CloseValteNor(form)
    End Sub

End Module
