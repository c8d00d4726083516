' Runs the main window of a tool that fetches a game mod. On load it centres the title, picks a UI
' language, sets up the ExceptionBase bug reporter, finds the game folder from saved settings or
' the registry, and shows the mod version read from the server. The folder is kept in
' My.Settings.ArmAPfad, which the ArmAPath box's TextChanged handler keeps in step with the box.
' The install button downloads a zip asynchronously with WebClient, and the progress and
' completion handlers drive the progress bar and re-enable the button. Exceptions caught in the
' handlers go to ExBase.Track and are not rethrown.
Imports System.Net
Imports System.Net.Security
Imports System.Net.ServicePointManager
Imports System.Security.Cryptography.X509Certificates
Imports Microsoft.Win32
Imports MetroSuite
Imports ExceptionBase
Imports System.Resources
Imports System.Threading
Imports System.Globalization

Public Class Main

    '##############################################'
    '####Alle Variablen können von hier editiert###'
    '############-werden.-#########################'
    '##############################################'

    'Var für den Bugreporter
    Dim ExBase As New ExceptionBase.ExceptionBase("", 1, Me.ProductVersion, My.Resources.bug)

    'Var für automatischen Server
    Private ReadOnly Mcredits As String = "Tom A. (alias Falke)" + vbCrLf + "Lars E. (alias Nebel/Wolke)" + vbCrLf + "Kai R. (alias Blitz)" + vbCrLf + "Ole S." + vbCrLf + "Finn D. (alias Sturm)"
    Private ReadOnly ModUrl As String = "https://downloads.example/testfiles/@mod.zip"
    ''' <summary>
    ''' Base address for Version.txt in GetAvaibleVersion; it must end with a slash because the file
    ''' name is appended directly.
    ''' </summary>
    Private ReadOnly Server As String = "https://downloads.example/testfiles/"
    Private ReadOnly BugReportUrl As String = "" 'Hier URL für den Bug Report Server eintragen
    Dim culture As CultureInfo

    '######################################'
    '####Alle Einstellungen ab hier wird###'
    '#######-NICHT-empfohlen eingetragen####'
    '######################################'
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every step sits in one Try, so an exception at any point is reported and all later load
        ' steps are skipped.
        Try
            'Load-Optionen:
            Me.Size = New Size(1023, 511)
            ' Centres the title horizontally, e.g. 1023 wide and a title of 224 gives 799 / 2 =
            ' 399.5, which VB rounds to 400 on assignment.
            Title.Left = ((Me.Width - Title.Width) / 2)
            MainPB1.Image = My.Resources.mainpic1

            'Bug Report setup:
            If My.Settings.SprachSettings = Nothing Then
                ' VB treats an empty string as equal to Nothing, so an empty setting also falls
                ' back to the thread's culture name, e.g. "de-DE". That value is saved, so later
                ' runs reuse it.
                My.Settings.SprachSettings = Thread.CurrentThread.CurrentCulture.Name
            End If
            setCulture(My.Settings.SprachSettings)

            ' The report target comes from the BugReportUrl field, and the captions below give the
            ' report dialog German texts.
            ExBase.Server.Server = BugReportUrl
            With ExBase.Language
                .appVersionCaption = "Programmversion"
                .bSend = "Senden"
                .bSkip = "Überspringen"
                .errorDetailCaption = "Fehlermeldung"
                .osVersionCaption = "Betriebssystem-Version"
                .tabDetailedInfoCaption = "Fehlerinformationen"
                .tabInputCaption = "Fehlerbeschreibung"
                .winDescription = "Ein fataler Fehler trat auf. Bitte beschreiben Sie die Schritte die dazu geführt haben könnten damit wir den Fehler so schnell wie möglich beheben können."
                .winTitle = "Geben Sie Details zu dem Fehler"
            End With


            'Definitionen (werden jedes Mal geladen
            'Löst Problem, dass nach dem Installieren des Mods es immer
            'noch der Installations-Knopf war (fast)
            Dim i As Integer = 0
            Do
                Tabcontrol.SelectTab(i)
                i = i + 1
            Loop While i <= 4
            Tabcontrol.SelectTab(0)
            ModCredits.TextSubline = Mcredits
            FolderBrowserDialog1.Description = "ArmA 3 Verzeichnis"

            'Später für den "Installieren"-Tab:
            If My.Settings.ArmAPfad = Nothing Then
                ' The registry is only read while the setting is empty. ReadPath's fallback
                ' messages are stored as the path too, so after that it is not read again.
                My.Settings.ArmAPfad = ReadPath()
            End If
            ' Setting the text raises ArmAPath_TextChanged when the value differs, which writes
            ' the same value back to the setting.
            ArmAPath.Text = My.Settings.ArmAPfad

            'Damit es SOWAS IST NICH WAHRE WERTE Nicht zeigt (konstruktiver Lösungsansatz x3):
            Webseite.IsWebBrowserContextMenuEnabled = False
            Wikiseite.IsWebBrowserContextMenuEnabled = False

            'Some texts need to be changed..
            InstalledVersionlbl.Text = "Verfügbare Mod-Version: " + GetAvaibleVersion()

        Catch ex As Exception
            'If an error occures it tracks it!
            ExBase.Track(ex, True, False)
        End Try
    End Sub

    Private Sub Main_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Title.Left = ((Me.Width - Title.Width) / 2)
    End Sub

    Private Sub WebsiteLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoLink1.Click
        Tabcontrol.SelectTab(1)
    End Sub

    ''' <summary>
    ''' MouseDown removes the label border and MouseUp restores all sides, which gives the link a
    ''' pressed look; InfoLink2 works the same way.
    ''' </summary>
    Private Sub WebsiteLink_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InfoLink1.MouseDown
        InfoLink1.BorderSides = ToolStripStatusLabelBorderSides.None
    End Sub

    Private Sub WebsiteLink_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InfoLink1.MouseUp
        InfoLink1.BorderSides = ToolStripStatusLabelBorderSides.All
    End Sub

    Private Sub InfoLink2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoLink2.Click
        Tabcontrol.SelectTab(2)
    End Sub

    Private Sub InfoLink2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InfoLink2.MouseDown
        InfoLink2.BorderSides = ToolStripStatusLabelBorderSides.None
    End Sub

    Private Sub InfoLink2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InfoLink2.MouseUp
        InfoLink2.BorderSides = ToolStripStatusLabelBorderSides.All
    End Sub

    Private Sub SSL_credits_1_Click(sender As System.Object, e As System.EventArgs) Handles SSL_credits_1.Click
        MetroSuite.Features.getInformation(Features.Language.German)
    End Sub

    Private Sub SSL_credits_2_Click(sender As System.Object, e As System.EventArgs) Handles SSL_credits_2.Click
        ' Opens the ExceptionBase web page through the shell, normally in the default browser.
        System.Diagnostics.Process.Start("http://exceptionbase.net/")
    End Sub

    'Liest den Pfad aus der Registry aus (das beste, was ich hier hingekriegt hab)
    Public Function ReadPath() As String

        Dim regkey As Microsoft.Win32.RegistryKey
        Dim registrypath As String
        Try
            ' If the key is absent, OpenSubKey returns Nothing and the GetValue call throws. The
            ' catch then returns a message instead of a path.
            regkey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Wow6432Node\bohemia interactive\arma 3")
            ' A key without a "main" value yields the default text, which callers treat as the
            ' path.
            registrypath = regkey.GetValue("main", "Kein Pfad gefunden")
            regkey.Close()
            ReadPath = registrypath
        Catch ex As Exception
            ExBase.Track(ex, True, False)
            Return "Keine ArmA-Installation gefunden!"
        End Try

    End Function

    Private Sub ChoosePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChoosePath.Click
        Try
            ' Only OK changes the path, and the TextChanged handler then persists it. Any other
            ' result leaves the text as it was.
            Select Case FolderBrowserDialog1.ShowDialog()
                Case Windows.Forms.DialogResult.OK
                    ArmAPath.Text = FolderBrowserDialog1.SelectedPath
                Case Else
                    'Hat wohl nicht geklappt :/
            End Select
        Catch ex As Exception
            ExBase.Track(ex, True, False)
        End Try
    End Sub

    Private Sub ArmAPath_TextChanged(sender As System.Object, e As System.EventArgs) Handles ArmAPath.TextChanged
        ' Every edit, typed or set in code, is copied straight into the setting.
        My.Settings.ArmAPfad = ArmAPath.Text
    End Sub

    Public Function GetAvaibleVersion() As String
        Try
            ' The callback accepts a certificate only when no policy errors are reported. It is
            ' cleared once the response stream is open.
            ServerCertificateValidationCallback = Function(se As Object, cert As X509Certificate, chain As X509Chain, sslerror As SslPolicyErrors) sslerror = SslPolicyErrors.None

            Dim VersionUrl As String = Server + "Version.txt"

            Dim VersionClient As New WebClient
            VersionClient.Headers.Add("user-agent", "Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.2; .NET CLR 1.0.3705;)")
            ' The whole body of Version.txt is returned unchanged, including any trailing line
            ' break.
            ' Closing the reader closes the response stream and frees the connection.
            Using VersionReader As New IO.StreamReader(VersionClient.OpenRead(VersionUrl))
                ServerCertificateValidationCallback = Nothing

                Return VersionReader.ReadToEnd()
            End Using
        Catch ex As Exception
            ExBase.Track(ex, True, False)
            ' Any failure, network or certificate, yields the literal text "error", which the load
            ' code shows as the version.
            Return "error"
        End Try
    End Function

    Private Sub InstallBtn_Click(sender As System.Object, e As System.EventArgs) Handles InstallBtn.Click
        Try

            ' The button stays disabled until the completion handler or the catch below runs,
            ' which blocks a second concurrent download.
            InstallBtn.Enabled = False
            ServerCertificateValidationCallback = Function(se As Object, cert As X509Certificate, chain As X509Chain, sslerror As SslPolicyErrors) sslerror = SslPolicyErrors.None

            Dim SSLClient As New WebClient
            SSLClient.Headers.Add("user-agent", "Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.2; .NET CLR 1.0.3705;)")
            ' Handlers are attached before the download starts so no event is missed. Because the
            ' download starts on the UI thread, WebClient raises them on that thread and they can
            ' touch controls directly.
            AddHandler SSLClient.DownloadFileCompleted, AddressOf _DownloadFileCompleted
            AddHandler SSLClient.DownloadProgressChanged, AddressOf _DownloadProgressChanged

            ' DownloadFileAsync returns at once, and the zip goes to "@Mod.zip" in the current
            ' working directory.
            SSLClient.DownloadFileAsync(New Uri(ModUrl), My.Computer.FileSystem.CurrentDirectory + "\@Mod.zip")

            ' Runs right after the asynchronous download has been started, not after it has
            ' finished.
            ServerCertificateValidationCallback = Nothing

        Catch ex As Exception
            ExBase.Track(ex, True, False)
            InstallBtn.Enabled = True
        End Try
    End Sub

    Private Sub _DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        ' A failed or cancelled download leaves no valid file: its error is reported instead of success.
        If e.Error IsNot Nothing Then
            ExBase.Track(e.Error, True, False)
            InstallBtn.Enabled = True
            Return
        End If
        ' Sets the bar to 100 whatever the last reported percentage was, since progress events
        ' need not reach it.
        DownloadPgb.Value = 100
        InstallBtn.Enabled = True
        MsgBox("Download-test erfolgreich! Der Mod ist in: " + vbCrLf + My.Computer.FileSystem.CurrentDirectory + "\@Mod.zip")
    End Sub


    Private Sub _DownloadProgressChanged(sender As Object, e As System.Net.DownloadProgressChangedEventArgs)
        ' ProgressPercentage runs 0 to 100, e.g. 512 of 2048 bytes gives 25. It stays 0 when the
        ' server sends no total size.
        DownloadPgb.Value = e.ProgressPercentage
    End Sub

    Public Sub setCulture(ByVal localcode As String)
        System.Diagnostics.Debug.Print("SSL_Language." + localcode)
        ' The base name is built from the culture code, e.g. "de-DE" gives "SSL_Language.de-DE". A
        ' culture without embedded texts keeps the current ones, so the rest of Form1_Load still runs.
        Dim resman As New Resources.ResourceManager("SSL_Language." + localcode, GetType(Main).Assembly)
        ' The ResourceManager constructor does not check that the resource exists, so this check
        ' must come before any GetString call, which would otherwise throw.
        If GetType(Main).Assembly.GetManifestResourceInfo("SSL_Language." + localcode + ".resources") Is Nothing Then Exit Sub

        ' Only these two controls get localised texts. A key missing from the resource makes
        ' GetString return Nothing, which leaves the text empty.
        Install.Text = resman.GetString("_Install")
        Website.Text = resman.GetString("_Website")


    End Sub

End Class
