Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports GalleZo.My
Imports Microsoft.Win32

' Each test drives Main as the program does, on the test's own thread, with the download stand-in
' serving stubs/downloads/ and the ArmA 3 key written into the test run's own Mono registry.
Public Class MainTests
    ''' <summary>
    ''' Registry key the constructor writes the "main" value into;
    ''' ReadPathTellsAMissingValueFromAMissingKey deletes first that value and then the whole key,
    ''' and the next test's constructor creates it again.
    ''' </summary>
    Private Const KeyPath As String = "SOFTWARE\Wow6432Node\bohemia interactive\arma 3"
    Private Shared ReadOnly Served As String = Path.Combine(Path.GetDirectoryName(GetType(MainTests).Assembly.Location), "../../../../stubs/downloads/testfiles/")
    ''' <summary>
    ''' The shared default settings: values a test sets stay in effect for every Main it creates
    ''' afterwards, which is why the constructor resets both of them.
    ''' </summary>
    Private ReadOnly Settings As MySettings = MySettings.Default
    ''' <summary>
    ''' Titles of the modal windows that Answering has closed; each test asserts on it, and the
    ''' install test clears it between its two runs.
    ''' </summary>
    Private ReadOnly Dialogs As New List(Of String)

    ' Every test begins as a first start on a German system with ArmA 3 installed in /opt/arma3.
    Public Sub New()
        ' With both settings empty, the start tests expect the path to come from the registry and
        ' the stored language from the thread culture.
        Settings.ArmAPfad = ""
        Settings.SprachSettings = ""
        ' Main runs on this same thread, so it reads this culture, and the German captions the
        ' tests expect depend on it.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        ' CreateSubKey opens the key or creates it, so the constructor still works after an
        ' earlier test has deleted the key tree.
        Using key = Registry.LocalMachine.CreateSubKey(KeyPath)
            key.SetValue("main", "/opt/arma3")
        End Using
    End Sub

    ' Runs action; each modal window that opens meanwhile (report window, message box, folder
    ' dialog) is answered with Cancel, or with OK when accept is set, and its title kept in Dialogs.
    Private Sub Answering(action As Action, Optional accept As Boolean = False)
        ' A Windows Forms timer ticks only through the message loop. While action is blocked in
        ' ShowDialog, that dialog's own loop keeps the timer running on this thread, and it is
        ' checked every 100 ms. Disposing the timer when action returns stops it.
        Using timer As New Windows.Forms.Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' ToList takes a copy first, because closing a form removes
                                       ' it from OpenForms while the loop runs.
                                       For Each window In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal).ToList()
                                           Dialogs.Add(window.Text)
                                           ' Accepting requires that the window has an
                                           ' AcceptButton. Closing a modal window ends ShowDialog
                                           ' with Cancel.
                                           If accept Then CType(window.AcceptButton, Button).PerformClick() Else window.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
    End Sub

    Private Function Start() As Main
        Dim main As New Main
        ' Show runs under Answering, so any window that opens while Main loads is cancelled and
        ' recorded; the tests then assert Dialogs is empty to prove a clean start.
        Answering(AddressOf main.Show)
        Return main
    End Function

    ''' <summary>
    ''' Invokes a non-public instance method such as OnMouseDown by reflection, passing e as its
    ''' only argument. This reaches mouse handling that PerformClick does not trigger.
    ''' </summary>
    Private Shared Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    <Fact>
    Public Sub StartLaysOutTheWindowAndFillsItsTabs()
        Using main = Start()
            Assert.Empty(Dialogs)
            Assert.Equal(New Drawing.Size(1023, 511), main.Size)
            ' The title must be centred horizontally. With a width of 1023 and a title 300 wide,
            ' (1023 − 300) / 2 = 361.5, and CInt rounds that half to the even 362.
            Assert.Equal(CInt((main.Width - main.Title.Width) / 2), main.Title.Left)
            Assert.NotNull(main.MainPB1.Image)
            Assert.Equal(0, main.Tabcontrol.SelectedIndex)
            Assert.Equal({"GalleZo", "Webseite", "Wiki", "Installieren & Einstellungen", "Info & Credits"},
                         main.Tabcontrol.TabPages.Cast(Of TabPage).Select(Function(page) page.Text))
            Assert.Equal("Tom A. (alias Falke)" & vbCrLf & "Lars E. (alias Nebel/Wolke)" & vbCrLf & "Kai R. (alias Blitz)" & vbCrLf &
                         "Ole S." & vbCrLf & "Finn D. (alias Sturm)", main.ModCredits.TextSubline)
            Assert.Equal("/opt/arma3", main.ArmAPath.Text)
            ' The expected text is built from the served Version.txt, so it follows whatever
            ' version that file holds.
            Assert.Equal("Verfügbare Mod-Version: " & File.ReadAllText(Served & "Version.txt"), main.InstalledVersionlbl.Text)
            Assert.False(main.Webseite.IsWebBrowserContextMenuEnabled)
            Assert.False(main.Wikiseite.IsWebBrowserContextMenuEnabled)
        End Using
    End Sub

    <Fact>
    Public Sub LanguageIsTheSystemsOnFirstStartThenTheStoredOne()
        ' The culture is set before the first start; the test then expects its name to be saved in
        ' SprachSettings.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Using main = Start()
            Assert.Equal("en-US", Settings.SprachSettings)
            Assert.Equal("Install & Settings", main.Install.Text)
            Assert.Equal("Website", main.Website.Text)
        End Using
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        ' A German thread culture still gives English captions here, so the stored language wins
        ' over the system one from the second start on.
        Using main = Start()
            Assert.Equal("Install & Settings", main.Install.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SetCultureReadsItsTextsAndACultureWithoutTextsKeepsTheCurrentOnes()
        ' Main is not shown here; setCulture switches the captions directly, and switching back to
        ' de-DE restores the German texts.
        Using main As New Main
            main.setCulture("en-US")
            main.setCulture("de-DE")
            Assert.Equal("Installieren & Einstellungen", main.Install.Text)
            Assert.Equal("Webseite", main.Website.Text)
        End Using
        ' A stored culture without texts opens no window, keeps the German captions, and still
        ' lets the registry path load.
        Settings.SprachSettings = "fr-FR"
        Using main = Start()
            Assert.Empty(Dialogs)
            Assert.Equal("Installieren & Einstellungen", main.Install.Text)
            Assert.Equal("/opt/arma3", main.ArmAPath.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ReadPathTellsAMissingValueFromAMissingKey()
        Using main As New Main
            Dim results As New List(Of String)
            Answering(Sub()
                          ' The key is opened writable, which DeleteValue needs.
                          Using key = Registry.LocalMachine.OpenSubKey(KeyPath, True)
                              key.DeleteValue("main")
                          End Using
                          results.Add(main.ReadPath())
                          Registry.LocalMachine.DeleteSubKeyTree(KeyPath)
                          results.Add(main.ReadPath())
                      End Sub)
            ' A missing value and a missing key give different texts, and exactly one modal window
            ' opens across both calls.
            Assert.Equal({"Kein Pfad gefunden", "Keine ArmA-Installation gefunden!"}, results)
            Assert.Single(Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub TheArmAPathIsStoredAndChangedByTypingOrTheFolderDialog()
        ' A stored path takes precedence over the registry value.
        Settings.ArmAPfad = "/stored"
        Using main = Start()
            Assert.Equal("/stored", main.ArmAPath.Text)
            main.Tabcontrol.SelectTab(main.Install)
            ' The dialog is preset so that accepting yields /tmp. Cancelling leaves the setting
            ' unchanged; typing into the box stores the new text with no further step.
            main.FolderBrowserDialog1.SelectedPath = "/tmp"
            Answering(AddressOf main.ChoosePath.PerformClick)
            Assert.Equal("/stored", Settings.ArmAPfad)
            Answering(AddressOf main.ChoosePath.PerformClick, accept:=True)
            Assert.Equal("/tmp", Settings.ArmAPfad)
            main.ArmAPath.Text = "/typed"
            Assert.Equal("/typed", Settings.ArmAPfad)
        End Using
    End Sub

    <Fact>
    Public Sub GetAvaibleVersionReportsAFailureAndSaysError()
        Using main = Start()
            ' The private server address is replaced by reflection with an unreachable port, so
            ' the request fails. The test expects the result "error" and exactly one window with
            ' the title shown.
            GetType(Main).GetField("Server", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(main, "https://downloads.example:1/")
            Dim result As String = Nothing
            Answering(Sub() result = main.GetAvaibleVersion())
            Assert.Equal("error", result)
            Assert.Equal({"Geben Sie Details zu dem Fehler"}, Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub InstallDownloadsTheModIntoTheCurrentFolderAndReportsAFailedDownload()
        Dim target = Path.Combine(Environment.CurrentDirectory, "@Mod.zip")
        ' The old file is deleted first, so the later comparison cannot pass on a file left over
        ' from an earlier run.
        File.Delete(target)
        Using main = Start()
            main.Tabcontrol.SelectTab(main.Install)
            ' The click must disable the button at once. DoEvents then lets the queued events run
            ' on this thread until the button is enabled again, or until 20 seconds pass, after
            ' which the assertions below fail.
            Dim install = Sub()
                              main.InstallBtn.PerformClick()
                              Assert.False(main.InstallBtn.Enabled)
                              Dim deadline = Date.Now.AddSeconds(20)
                              While Not main.InstallBtn.Enabled AndAlso Date.Now < deadline
                                  Application.DoEvents()
                                  Thread.Sleep(20)
                              End While
                          End Sub
            Dim modUrl = GetType(Main).GetField("ModUrl", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' A missing file must open one window, leave the progress bar at 0 and enable the
            ' button again.
            modUrl.SetValue(main, "https://downloads.example/testfiles/missing.zip")
            Answering(install)
            Assert.Equal({"Geben Sie Details zu dem Fehler"}, Dialogs)
            Assert.Equal(0, main.DownloadPgb.Value)
            Assert.True(main.InstallBtn.Enabled)
            Dialogs.Clear()
            ' The served name differs from the target only in case, and the test expects the file
            ' under the target name.
            modUrl.SetValue(main, "https://downloads.example/testfiles/@mod.zip")
            Answering(install)
            Assert.Equal(File.ReadAllBytes(Served & "@mod.zip"), File.ReadAllBytes(target))
            Assert.Equal(100, main.DownloadPgb.Value)
            Assert.True(main.InstallBtn.Enabled)
            ' A successful install still opens exactly one modal window.
            Assert.Single(Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub StatusLinksOpenWebsiteAndWikiAndLookPressedWhileDown()
        Using main = Start()
            ' Pairs each status label with the tab page its click is expected to select.
            For Each link In {(Label:=main.InfoLink1, Page:=main.Website), (Label:=main.InfoLink2, Page:=main.Wiki)}
                link.Label.PerformClick()
                Assert.Same(link.Page, main.Tabcontrol.SelectedTab)
                ' Mouse down removes the border so the label looks pressed; mouse up puts all
                ' sides back.
                Raise(link.Label, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                Assert.Equal(ToolStripStatusLabelBorderSides.None, link.Label.BorderSides)
                Raise(link.Label, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                Assert.Equal(ToolStripStatusLabelBorderSides.All, link.Label.BorderSides)
            Next
        End Using
    End Sub
End Class
