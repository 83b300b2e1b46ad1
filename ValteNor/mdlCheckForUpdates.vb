' Keeps the update settings in the module-wide Updatecheck structure, which the form reads while
' loading. UpdatesSuchen fills it for the full channel only and opens the form modally.
' CheckForUpdate performs the server query for one channel.
Imports System.Net
Imports System.Text
Module mdlCheckForUpdates

    Public Structure UpdateCheck_Struct
        Public CheckforBeta As Boolean
        Public CheckforFull As Boolean
        Public URL_PHP_BETA As String
        Public URL_PHP_FULL As String
        Public CurrentBETAVersion As Integer
        Public CurrentFullVersion As Integer
        Public ChangeURLPath As String
        Public Silent As Boolean
    End Structure

    ''' <summary>
    ''' Returns True for any reply other than exactly "Kein Update vorhanden", including an empty
    ''' body. Request errors are logged and return False, so a failed query reads as no update.
    ''' </summary>
    Public Function CheckForUpdate(ByVal sUrl As String, ByVal AktuelleVersion As Integer) As Boolean

        Dim DLData As String

        ' Appends with "?", so sUrl must not already carry a query string. Version 1002 gives
        ' LORVINEX.php?prgversion=1002.
        sUrl &= "?prgversion=" & AktuelleVersion.ToString

        Using web As New WebClient()
            Try
                DLData = Encoding.UTF8.GetString(web.DownloadData(sUrl))
                If DLData = "Kein Update vorhanden" Then
                    Return False
                Else
                    Return True
                End If
            Catch ex As Exception
                Protokoll.WriteEntry("CheckForUpdate: " & ex.Message & vbNewLine & sUrl, 999)
                Return False
            End Try
        End Using

    End Function

    ''' <summary>
    ''' This is shared state, and it must be filled before FrmCheckforUpdates loads.
    ''' </summary>
    Public Updatecheck As UpdateCheck_Struct

    Sub UpdatesSuchen()

        ' The beta fields are left unset or empty here, so only the full channel is queried.
        Updatecheck.CheckforBeta = False
        Updatecheck.CheckforFull = True
        Updatecheck.URL_PHP_BETA = ""
        Updatecheck.URL_PHP_FULL = "https://www.allerex.example/Dateien/V5/LORVINEX/LORVINEX.php"
        Updatecheck.CurrentFullVersion = InterneProgrammVersionNummerKurz
        Updatecheck.ChangeURLPath = "https://www.allerex.example/Dateien/V5/LORVINEX/LORVINEXChange.TXT"
        Updatecheck.Silent = False

        Dim frmCheckForUpdates As New FrmCheckforUpdates
        Dim DlgRes As DialogResult

        DlgRes = frmCheckForUpdates.ShowDialog

    End Sub

End Module
