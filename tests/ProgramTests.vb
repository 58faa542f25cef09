Imports System.IO
Imports System.Windows.Forms
Imports NUnit.Framework
Imports KidsMivoBexAdoptionEdition.My

Public Class ProgramTests
    <TearDown>
    Public Sub CloseWindows()
        CloseAll()
    End Sub

    <Test>
    Public Sub SplashScreenShowsTheNameThenOpensForm1AndHidesItself()
        Dim splash As SplashScreen1 = MyProject.Forms.SplashScreen1
        splash.Show()
        Assert.That(splash.lblTitle.Text, [Is].EqualTo("Kids MivoBex Adoption Edition"))
        Assert.That(WaitFor(Function() Not splash.Visible), "the splash screen stays up")
        Assert.That(MyProject.Forms.Form1.Visible, [Is].True)
        Assert.That(splash.IsDisposed, [Is].False)
    End Sub

    <Test>
    Public Sub EveryWayOutOfForm1ClosesTheSplashScreen()
        Dim ways As New Dictionary(Of String, Action(Of Form1)) From {
            {"OK", Sub(f) f.btnOK.PerformClick()},
            {"Cancel", Sub(f) f.btnCancel.PerformClick()},
            {"File > Close", Sub(f) f.CloseToolStripMenuItem.PerformClick()},
            {"title bar", Sub(f) f.Close()}}
        For Each way In ways
            Dim main As Form1 = Start()
            Dim splash As SplashScreen1 = MyProject.Forms.SplashScreen1
            way.Value.Invoke(main)
            Assert.That(main.IsDisposed, way.Key)
            Assert.That(splash.IsDisposed, way.Key)
        Next
    End Sub

    <Test>
    Public Sub HelpAboutShowsNameAndVersionAndOKClosesIt()
        Dim main As Form1 = Start()
        main.AboutKidsMivoBexAdoptionEditionToolStripMenuItem.PerformClick()
        Dim about As AboutBox1 = MyProject.Forms.AboutBox1
        Assert.That(about.Visible, [Is].True)
        Assert.That(about.lblProductName.Text, [Is].EqualTo("Kids MivoBex Adoption Edition"))
        Assert.That(about.lblVersion.Text, Does.Contain(GetType(Form1).Assembly.GetName().Version.ToString()))
        about.btnOK.PerformClick()
        Assert.That(about.IsDisposed, [Is].True)
        Assert.That(main.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub WebsiteMenuStartsTheBrowserWithEachWindowsAddress()
        Dim log As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "IExplore.log")
        Dim existed As Boolean = File.Exists(log)
        Dim before As String = If(existed, File.ReadAllText(log), "")
        Try
            Dim main As Form1 = Start()
            main.KidsMivoBexWebsiteToolStripMenuItem.PerformClick()
            main.btnDesktopBackground.PerformClick()
            MyProject.Forms.frmDesktopBackground.KidsMivoBexWebsiteToolStripMenuItem.PerformClick()
            Dim added As Func(Of String()) = Function() If(File.Exists(log), File.ReadAllText(log), before).Substring(before.Length).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
            WaitFor(Function() added().Length >= 2)
            Assert.That(added(), [Is].EquivalentTo({"http://www.product-site.example", "http://www.wallpaper-corner.example"}))
        Finally
            If existed Then File.WriteAllText(log, before) Else File.Delete(log)
        End Try
    End Sub

    <Test>
    Public Sub WebsiteMenuOpensTheDefaultBrowserWhereInternetExplorerIsMissing()
        Dim browser As String = "/Program Files/Internet Explorer/IExplore.exe"
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim log As String = Path.Combine(folder, "opened.log")
        Dim searchPath As String = Environment.GetEnvironmentVariable("PATH")
        Dim addresses As String() = {"http://www.product-site.example", "http://www.wallpaper-corner.example",
            "http://www.homepage.example", "http://www.shortcutmaker.example", "http://www.vendor-site.example"}
        ' Mono opens an address by first running it as a program on PATH: a script of that name
        ' in the folder stands in for the default browser.
        For Each address In addresses
            Dim opener As String = Path.Combine(folder, address.Replace("//", "/"))
            Directory.CreateDirectory(Path.GetDirectoryName(opener))
            File.WriteAllText(opener, "#!/bin/sh" & vbLf & "echo " & address & " >> " & log & vbLf)
        Next
        Process.Start("chmod", "-R 755 " & folder).WaitForExit()
        File.Move(browser, browser & ".hidden")
        Environment.SetEnvironmentVariable("PATH", folder & ":" & searchPath)
        Try
            Dim main As Form1 = Start()
            For Each button In {main.btnDesktopBackground, main.btnDesktopShortcuts, main.btnStartMenu, main.btnFavoritesMenu}
                button.PerformClick()
            Next
            For Each website In {main.KidsMivoBexWebsiteToolStripMenuItem, MyProject.Forms.frmDesktopBackground.KidsMivoBexWebsiteToolStripMenuItem,
                    MyProject.Forms.frmDesktopShortcuts.KidsMivoBexWebsiteToolStripMenuItem, MyProject.Forms.frmStartMenuShortcuts.KidsMivoBexWebsiteToolStripMenuItem,
                    MyProject.Forms.frmFavoritesShortcuts.KidsMivoBexWebsiteToolStripMenuItem}
                website.PerformClick()
            Next
            WaitFor(Function() File.Exists(log) AndAlso File.ReadAllLines(log).Length >= addresses.Length)
            Assert.That(File.ReadAllLines(log), [Is].EquivalentTo(addresses))
        Finally
            Environment.SetEnvironmentVariable("PATH", searchPath)
            File.Move(browser & ".hidden", browser)
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Test>
    Public Sub CloseOKAndCancelCloseAPictureWindowAndLeaveForm1Open()
        Dim main As Form1 = Start()
        Dim windows As New Dictionary(Of Button, Func(Of Form)) From {
            {main.btnDesktopBackground, Function() MyProject.Forms.frmDesktopBackground},
            {main.btnDesktopShortcuts, Function() MyProject.Forms.frmDesktopShortcuts},
            {main.btnStartMenu, Function() MyProject.Forms.frmStartMenuShortcuts},
            {main.btnFavoritesMenu, Function() MyProject.Forms.frmFavoritesShortcuts}}
        Dim ways As New Dictionary(Of String, Action(Of Form)) From {
            {"File > Close", Sub(f) CType(CType(f.Controls("MenuStrip1"), MenuStrip).Items("FileToolStripMenuItem"), ToolStripMenuItem).DropDownItems("CloseToolStripMenuItem").PerformClick()},
            {"OK", Sub(f) CType(f.Controls.Find("btnOK", True)(0), Button).PerformClick()},
            {"Cancel", Sub(f) CType(f.Controls.Find("btnCancel", True)(0), Button).PerformClick()}}
        For Each window In windows
            For Each way In ways
                window.Key.PerformClick()
                Dim picture As Form = window.Value.Invoke()
                Assert.That(picture.Visible, [Is].True)
                way.Value.Invoke(picture)
                Assert.That(picture.IsDisposed, [Is].True, picture.Name & ": " & way.Key)
                Assert.That(main.Visible, [Is].True)
            Next
        Next
    End Sub
End Class
