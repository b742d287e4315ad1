''' <summary>
''' End-to-end tests that start the program through its Main with Ui's RunProgram and check the
''' start-up write test, the About window, the scan's status window and removal. Each test first
''' calls NewHome, so the working folder and the local, roaming and Desktop folders are fresh and
''' empty. The answers array scripts the message boxes in order. The returned list holds their
''' texts, and an empty list means no box appeared. Steps run only if the main window becomes
''' visible.
''' </summary>
Public Class StartTests

    <Theory, InlineData(True), InlineData(False)>
    Public Sub MainWindowStaysWhenTheWriteTestWorksOrFailsForAnotherReason(driveRoot As Boolean)
        NewHome()
        ' Under Mono the path C:/youCanDeleteMe_SMR.txt is relative to the working folder NewHome
        ' set. With True the write test can succeed; with False it fails because the C: folder is
        ' missing.
        If driveRoot Then Directory.CreateDirectory("C:")
        Dim scanText As String = Nothing
        ' Empty answers plus Assert.Empty mean no message box appeared at all, and steps ran
        ' because the main window showed.
        Assert.Empty(RunProgram({}, Sub(main) scanText = Find(Of Button)(main, "btnScan").Text))
        Assert.Equal("Scan", scanText)
        ' Whether or not the write succeeded, no test file may be left behind.
        Assert.False(File.Exists("C:/youCanDeleteMe_SMR.txt"))
    End Sub

    <Fact>
    Public Sub RefusedWriteTestAsksForAdministratorModeAndExits()
        NewHome()
        ' A folder at the test file's path makes the write fail in the way the program treats as a
        ' refusal.
        Directory.CreateDirectory("C:/youCanDeleteMe_SMR.txt")
        Dim shown = False
        Dim texts = RunProgram({DialogResult.OK}, Sub(main) shown = True)
        Assert.Equal({"Please run application in administrator mode, thank you!"}, texts)
        ' The main window never became visible, so RunProgram never called steps.
        Assert.False(shown)
    End Sub
End Class

Public Class AboutTests

    <Fact>
    Public Sub HelpButtonShowsAboutAgainAfterClose()
        NewHome()
        RunProgram({},
            Sub(main)
                Dim about = ShowAbout(main)
                Dim resources As New ComponentResourceManager(GetType(frmAbout))
                ' Expected texts come from frmAbout's own resources, so editing the resource text
                ' does not break this test.
                Assert.Equal(resources.GetString("tbAbout.Text"), Find(Of TextBox)(about, "tbAbout").Text)
                Assert.Equal(resources.GetString("tbDisclaimer.Text"), Find(Of TextBox)(about, "tbDisclaimer").Text)
                Dim links = Find(Of GroupBox)(about, "gbGoodStuff").Controls.OfType(Of LinkLabel)()
                Assert.Equal(4, links.Count(Function(link) link.Visible AndAlso link.Text.StartsWith("https://")))
                Find(Of Button)(about, "btnClose").PerformClick()
                ' Close disposes the About window, so the second help press below must open a new,
                ' visible one.
                Assert.True(about.IsDisposed)
                Assert.True(ShowAbout(main).Visible)
            End Sub)
    End Sub

    ''' <summary>
    ''' Raises HelpButtonClicked as the title bar's help button does.
    ''' </summary>
    Private Function ShowAbout(main As Form) As Form
        ' OnHelpButtonClicked is protected, so it is invoked by reflection on the main window.
        GetType(Form).GetMethod("OnHelpButtonClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, {New CancelEventArgs()})
        Return Application.OpenForms("frmAbout")
    End Function
End Class

Public Class ScanTests

    <Fact>
    Public Sub FindsTheLocalFolderAndTheDesktopShortcut()
        Dim home = NewHome()
        ' NewHome maps LocalApplicationData to home/local, so this is the local folder the scan
        ' looks for.
        Directory.CreateDirectory(home & "/local/ShortestMiner")
        Directory.CreateDirectory(home & "/Desktop")
        ' The shortcut is an empty file; the expected TRUE rests on its presence alone.
        File.WriteAllText(home & "/Desktop/Shorte.st Miner.lnk", "")
        RunProgram({},
            Sub(main)
                Dim status = Scan(main)
                AssertStatus(status, "lblMinerLocationStatus", "FOUND", Color.Green)
                AssertStatus(status, "lblMinerStartupShortcutStatus", "NOT FOUND", Color.Red)
                ' The desktop label reads TRUE when found, not FOUND like the other labels.
                AssertStatus(status, "lblMinerDesktopShortcutStatus", "TRUE", Color.Green)
                Assert.True(Find(Of Button)(status, "btnRemove").Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub FindsTheRoamingFolderWhenTheLocalOneIsAbsent()
        Dim home = NewHome()
        ' Only the roaming folder exists here, under the name as spelled.
        Directory.CreateDirectory(home & "/roaming/ShortestMinet")
        RunProgram({}, Sub(main) AssertStatus(Scan(main), "lblMinerLocationStatus", "FOUND", Color.Green))
    End Sub

    <Fact>
    Public Sub NothingFoundDisablesRemoveAndTheSiteVisit()
        NewHome()
        RunProgram({},
            Sub(main)
                Dim status = Scan(main)
                AssertStatus(status, "lblMinerLocationStatus", "NOT FOUND", Color.Red)
                AssertStatus(status, "lblMinerDesktopShortcutStatus", "NOT FOUND", Color.Red)
                Assert.False(Find(Of Button)(status, "btnRemove").Enabled)
                Assert.False(Find(Of CheckBox)(status, "cbVisitSite").Enabled)
            End Sub)
    End Sub

    Private Sub AssertStatus(status As Form, name As String, text As String, color As Color)
        Dim label = Find(Of Label)(status, name)
        Assert.Equal(text, label.Text)
        Assert.Equal(color, label.ForeColor)
    End Sub
End Class

Public Class RemoveTests
    Private Const Confirm = "Are you sure you want to delete Shorte.st Miner Shortcut from your computer?"
    Private ReadOnly folder, shortcut As String
    ''' <summary>
    ''' This field is set inside Remove's steps and read after RunProgram returns.
    ''' </summary>
    Private statusStays As Boolean

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own home with a folder,
    ''' miner.exe and desktop shortcut.
    ''' </summary>
    Public Sub New()
        Dim home = NewHome()
        folder = home & "/local/ShortestMiner"
        Directory.CreateDirectory(folder)
        File.WriteAllText(folder & "/miner.exe", "")
        Directory.CreateDirectory(home & "/Desktop")
        shortcut = home & "/Desktop/Shorte.st Miner.lnk"
        File.WriteAllText(shortcut, "")
    End Sub

    <Fact>
    Public Sub YesDeletesWhatWasFoundAndCloses()
        Assert.Equal({Confirm, "Shorte.st successfully removed!"}, Remove({DialogResult.Yes, DialogResult.OK}))
        Assert.False(Directory.Exists(folder))
        Assert.False(File.Exists(shortcut))
        Assert.False(statusStays)
    End Sub

    <Fact>
    Public Sub NoDeletesNothing()
        Assert.Equal({Confirm}, Remove({DialogResult.No}))
        Assert.True(File.Exists(folder & "/miner.exe"))
        Assert.True(File.Exists(shortcut))
        Assert.True(statusStays)
    End Sub

    <Fact>
    Public Sub FailedStepShowsTheErrorAndStaysOpen()
        ' The folder is deleted before Remove, so the first removal step fails; the shortcut
        ' surviving shows no later step ran.
        Dim texts = Remove({DialogResult.Yes, DialogResult.OK}, Sub() Directory.Delete(folder, True))
        Assert.Equal(2, texts.Count)
        Assert.StartsWith("ERROR: ", texts(1))
        Assert.True(File.Exists(shortcut))
        Assert.True(statusStays)
    End Sub

    ''' <summary>
    ''' Scans, unticks the site visit, runs beforeRemove, presses Remove and keeps whether the status window
    ''' stays open.
    ''' </summary>
    Private Function Remove(answers As DialogResult(), Optional beforeRemove As Action = Nothing) As List(Of String)
        Return RunProgram(answers,
            Sub(main)
                Dim status = Scan(main)
                ' Unticking keeps the removal from visiting the site.
                Find(Of CheckBox)(status, "cbVisitSite").Checked = False
                beforeRemove?.Invoke()
                Find(Of Button)(status, "btnRemove").PerformClick()
                ' A status window that is disposed or hidden counts as closed.
                statusStays = Not status.IsDisposed AndAlso status.Visible
            End Sub)
    End Function
End Class
