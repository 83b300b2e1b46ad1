Module mdlVerschlüsselung_Mini
    Public Lizenz As Boolean = False

    Public Function Text_Verschluesseln(ByVal curKey As String, ByVal curText As String) As String
        Text_Verschluesseln = ""

        If curText = "" Then
            Text_Verschluesseln = ""
            Exit Function
        End If

        Try
            ' Byte-Arrays
            Dim aKeyArr As Byte()
            Dim aBytes As Byte()
            Dim aIV As Byte()            ' unverschlüsselte Daten

            Dim aRMCrypto As New System.Security.Cryptography.RijndaelManaged() ' .NET AES+ - Implementierung

            ' es soll ein Hash nach MD5 Verfahren erzeugt werden
            Dim aMD5HasherCrypto As New System.Security.Cryptography.MD5CryptoServiceProvider()

            ' der benötigte Key zum ver- sowie entschlüsseln wird aus einem Passwortstring erzeugt!
            ' Der Passwortstring wird dabei mit dem MD5 Verfahren gehasht. Der Hash wird zurückgegeben.
            aKeyArr = aMD5HasherCrypto.ComputeHash(System.Text.Encoding.UTF32.GetBytes(curKey))

            aMD5HasherCrypto.Clear()


            ' wir wollen diesen Key benutzen
            aRMCrypto.Key = aKeyArr

            ' wir erzeugen eine Initialisierung IV 
            aRMCrypto.GenerateIV()

            ' die IV wird später benötigt .. 
            aIV = aRMCrypto.IV

            ' für Konvertierung im Speicher
            Dim aMS As New System.IO.MemoryStream()
            ' Initialisierungs-IV (später) und danach den verschlüsselten Text speichern
            aMS.Write(aIV, 0, aIV.Length)

            ' CryptoStream deklarieren und betriebsbereit machen
            Dim aCS As New System.Security.Cryptography.CryptoStream(aMS, aRMCrypto.CreateEncryptor(), System.Security.Cryptography.CryptoStreamMode.Write)

            ' String in bytes umwandeln
            aBytes = System.Text.Encoding.UTF32.GetBytes(curText)

            ' String implizit verschlüsseln
            aCS.Write(aBytes, 0, aBytes.Length)

            ' damit Puffer vollgeschrieben wird ... sonst Verlust von letztem Block
            aCS.FlushFinalBlock()

            Dim aCryp() As Byte
            aCryp = aMS.ToArray()

            ' nach Base64 umwandeln
            Text_Verschluesseln = Convert.ToBase64String(aCryp)

            aCS.Close()
            aRMCrypto.Clear()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Public Function Text_Entschluesseln(ByVal curKey As String, ByVal curText As String, Optional ByVal MitFehlerausgabe As Boolean = True) As String
        Text_Entschluesseln = ""

        If curText = "" Then
            Text_Entschluesseln = ""
            Exit Function
        End If

        Try
            ' Konstanten und Variablendeklaration
            Dim aKeyArr As Byte()
            Dim aKryptArr As Byte()
            Dim IVLen As Integer = 16
            Dim aIV As Byte()

            ' wir machen ein .NET AES
            Dim aRMCrypto As New System.Security.Cryptography.RijndaelManaged()

            ' es soll ein Hash nach MD5 Verfahren erzeugt werden
            Dim aMD5HasherCrypto As New System.Security.Cryptography.MD5CryptoServiceProvider()

            ' der benötigte Key zum ver- sowie entschlüsseln wird aus einem Passwortstring erzeugt!
            ' Der Passwortstring wird dabei mit dem MD5 Verfahren gehasht. Der Hash wird zurückgegeben.
            aKeyArr = aMD5HasherCrypto.ComputeHash(System.Text.Encoding.UTF32.GetBytes(curKey))

            aMD5HasherCrypto.Clear()

            ' der zu entschlüsselnde Base64-String muss zuerst dekodiert werden
            aKryptArr = System.Convert.FromBase64String(curText)

            ' der MemoryStream holt seine Datenbytes
            Dim aMS As New System.IO.MemoryStream(aKryptArr)

            ' lade die unverschlüsselten Initialisierungsdatenpunkt f.d. Init. v. Blockparameter
            ReDim aIV(15)
            aMS.Read(aIV, 0, IVLen)

            aRMCrypto.IV = aIV

            ' für den Decryptor wieder unseren Key erzeugen laut oben beschriebenem Verfahren
            aRMCrypto.Key = aKeyArr

            ' CryptoStream - Deklaration
            Dim aCS As New System.Security.Cryptography.CryptoStream(aMS, aRMCrypto.CreateDecryptor(), System.Security.Cryptography.CryptoStreamMode.Read)

            ' der Decryptor braucht mehr Array als der verschlüsselte String lang ist
            Dim aEntschluesseltBytes() As Byte
            ReDim aEntschluesseltBytes(aMS.Length - IVLen)

            ' lese aus dem Stream in einen Bytearray
            Dim aLen As Integer
            aLen = aCS.Read(aEntschluesseltBytes, 0, aEntschluesseltBytes.Length)

            Text_Entschluesseln = System.Text.Encoding.UTF32.GetString(aEntschluesseltBytes, 0, aLen)

            aCS.Close()
            aRMCrypto.Clear()

        Catch ex As Exception
            If MitFehlerausgabe Then
                If Not ex.Message.StartsWith("Ungültige Länge für einen Base-64-Zeichenarray") Then
                    MsgBox(ex.Message)
                End If
            End If

            ' Fehler
            Text_Entschluesseln = ""
        End Try
    End Function


    ''' <summary>
    ''' Erzeugt für eine Zahl einen 8-stelligen Hex-String
    ''' </summary>
    ''' <param name="I">Zu zeigender Integerwert</param>
    Public Function HexLizenz(ByVal I As Integer) As String

        Dim V As String = Hex(I)

        Do Until V.Length >= 8
            V = V & "0"
        Loop

        HexLizenz = V

    End Function

    ''' <summary>
    ''' Erzeugt mit einem Wert einen MD5Hash
    ''' </summary>
    ''' <param name="strString">Wert für den der MD5Hash erzeugt werden soll</param>
    ''' <returns>MD5Hash</returns>
    Public Function MD5StringHash(ByVal strString As String) As String
        Dim HashByteArray() As Byte
        Dim md5Hasher As New System.Security.Cryptography.MD5CryptoServiceProvider()
        Dim strHash As String = ""
        Dim pHashByteArray() As Byte
        Dim pHashByte As String = ""

        'Umwandeln in Byte-Array
        HashByteArray = System.Text.Encoding.ASCII.GetBytes(strString)

        'Hash berechnen
        pHashByteArray = md5Hasher.ComputeHash(HashByteArray)

        'umwandeln des Hashs
        For i As Integer = 0 To pHashByteArray.Length - 1
            pHashByte = Hex(pHashByteArray(i))

            If Len(pHashByte) = 1 Then pHashByte = "0" & pHashByte

            strHash = strHash & pHashByte
        Next

        Return strHash

    End Function

End Module
