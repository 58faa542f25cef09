Imports System.IO
Imports System.Text
Imports NUnit.Framework
Imports KidsMivoBexAdoptionEdition.My

Public Class DesktopTests
    Private Const SPI_GETDESKWALLPAPER As Integer = &H73

    Private Declare Function SystemParametersInfo Lib "user32" Alias "SystemParametersInfoA" _
        (ByVal uAction As Integer, ByVal uParam As Integer, ByVal lpvParam As StringBuilder, ByVal fuWinIni As Integer) As Integer

    Private desktop As String

    <SetUp>
    Public Sub PointTheDesktopAtATemporaryFolder()
        desktop = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(desktop)
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", desktop)
    End Sub

    <TearDown>
    Public Sub CleanUp()
        CloseAll()
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Nothing)
        If Directory.Exists(desktop) Then Directory.Delete(desktop, True)
    End Sub

    <Test>
    Public Sub PictureButtonsSetTheirOwnBitmapAsWallpaper()
        Start().btnDesktopBackground.PerformClick()
        Dim background As frmDesktopBackground = MyProject.Forms.frmDesktopBackground
        Dim clicks As New Dictionary(Of Windows.Forms.Button, String) From {
            {background.btnshrek, "c:\share\kids mivobex adoption edition\wallpaper\shrek.bmp"},
            {background.btnpuppy, "C:\share\Kids MivoBex Adoption Edition\Wallpaper\puppy.bmp"}}
        For Each click In clicks
            click.Key.PerformClick()
            Dim wallpaper As New StringBuilder(260)
            Assert.That(SystemParametersInfo(SPI_GETDESKWALLPAPER, wallpaper.Capacity, wallpaper, 0), [Is].Not.Zero)
            Assert.That(wallpaper.ToString(), [Is].EqualTo(click.Value))
        Next
    End Sub

    <Test>
    Public Sub DesktopShortcutIsWrittenAndReplacedOnASecondClick()
        Start().btnDesktopShortcuts.PerformClick()
        Dim shortcuts As frmDesktopShortcuts = MyProject.Forms.frmDesktopShortcuts
        shortcuts.btnBethany.PerformClick()
        shortcuts.btnBethany.PerformClick()
        Assert.That(File.ReadAllLines(Path.Combine(desktop, "Bethany.url")), [Is].EqualTo({"[InternetShortcut]", "URL=http://www.bethany.org"}))
    End Sub

    <Test>
    Public Sub DesktopShortcutWithNoDesktopFolderRaisesTheWriteError()
        Directory.Delete(desktop)
        Start().btnDesktopShortcuts.PerformClick()
        Assert.Throws(Of DirectoryNotFoundException)(Sub() MyProject.Forms.frmDesktopShortcuts.btnBethany.PerformClick())
    End Sub

    <Test>
    Public Sub StartMenuAndFavoritesShortcutsAreWrittenIntoTheirFolders()
        Dim main As Form1 = Start()
        main.btnStartMenu.PerformClick()
        main.btnFavoritesMenu.PerformClick()
        Dim clicks As New Dictionary(Of Environment.SpecialFolder, Action) From {
            {Environment.SpecialFolder.StartMenu, Sub() MyProject.Forms.frmStartMenuShortcuts.btnHeartGallery.PerformClick()},
            {Environment.SpecialFolder.Favorites, Sub() MyProject.Forms.frmFavoritesShortcuts.btnHeartGallery.PerformClick()}}
        For Each click In clicks
            ' Under Mono both folders are empty, so the code's path is "\Heart Gallery.url".
            Dim shortcut As String = Environment.GetFolderPath(click.Key) & "\" & "Heart Gallery.url"
            Try
                click.Value.Invoke()
                Assert.That(File.ReadAllLines(shortcut), [Is].EqualTo({"[InternetShortcut]", "URL=http://www.heartgalleryofamerica.org/"}), click.Key.ToString())
            Finally
                File.Delete(shortcut)
            End Try
        Next
    End Sub
End Class
