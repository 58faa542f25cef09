''' <summary>
''' Lets the user pick one of a fixed set of pictures as the desktop wallpaper, open an about
''' window, or visit a website. Each picture button has its own click handler that passes a
''' hard-coded bitmap path in a shared folder straight to the Win32 SystemParametersInfo call. A
''' click therefore changes the wallpaper at once, with no preview or confirmation step. The form
''' keeps no state between clicks, so the last picture pressed wins. The menu close item and the OK
''' and Cancel buttons only close the form and neither apply nor undo a choice.
''' </summary>
Public Class frmDesktopBackground

  ''' <summary>
  ''' Action code for the wallpaper setting; with this action the lpvParam string names the new
  ''' image and uParam is unused, which is why every call passes 0.
  ''' </summary>
  Private Const SPI_SETDESKWALLPAPER As Integer = 20
  ''' <summary>
  ''' Flag that writes the new wallpaper into the user profile so the choice persists; no other flag
  ''' bits are combined with it here.
  ''' </summary>
  Private Const SPIF_UPDATEINIFILE As Integer = &H1

  ''' <summary>
  ''' The ANSI entry point is bound, so the path string is marshalled as ANSI characters; the
  ''' function returns nonzero on success and zero on failure, such as a missing file.
  ''' </summary>
  Private Declare Function SystemParametersInfo Lib "user32" _
     Alias "SystemParametersInfoA" _
     (ByVal uAction As Integer, ByVal uParam As Integer, _
     ByVal lpvParam As String, ByVal fuWinIni As Integer) _
     As Integer

  ''' <summary>
  ''' Like the two buttons below, this only closes the form; any wallpaper chosen earlier stays
  ''' applied because each picture click takes effect immediately.
  ''' </summary>
  Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
    Me.Close()
  End Sub

  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
    Me.Close()
  End Sub

  ''' <summary>
  ''' The previous wallpaper is never read or saved, so Cancel cannot restore it and behaves exactly
  ''' like OK.
  ''' </summary>
  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    Me.Close()
  End Sub

  Private Sub AboutKidsMivoBexAdoptionEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsMivoBexAdoptionEditionToolStripMenuItem.Click
    ' Show opens the about window without blocking, so this form stays usable behind it.
    AboutBox1.Show()
  End Sub

  Private Sub KidsMivoBexWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsMivoBexWebsiteToolStripMenuItem.Click
    ' The browser is started by its full executable path. If that file is absent, the default
    ' browser opens the address.
    Try
      Process.Start("C:\Program Files\Internet Explorer\IExplore.exe", "http://www.wallpaper-corner.example")
    Catch ex As System.ComponentModel.Win32Exception
      ' This fallback runs only on a Win32Exception, which Process.Start raises when the
      ' executable cannot be started; other exception types are not caught here.
      Process.Start("http://www.wallpaper-corner.example")
    End Try
  End Sub

  Private Sub btn2baby_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    ' The picture handlers follow this pattern: one call with a fixed absolute path and the result
    ' discarded, so a missing or unreadable file leaves the old wallpaper and shows the user
    ' nothing.
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "C:\share\Kids MivoBex Adoption Edition\Wallpaper\2baby.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnAnneGeddes_pot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnneGeddes_pot.Click
    ' To add a picture, copy one of these handlers, point it at a new file in the same folder and
    ' attach it with a Handles clause; the clause refers to the button by name, so renaming a
    ' button means renaming it here too.
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\AnneGeddes_pot.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnAnneGeddes_pure2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnneGeddes_pure2.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\AnneGeddes_pure2.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnAnneGeddes_pure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnneGeddes_pure.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\AnneGeddes_pure.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnAnneGeddes_snowbaby_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnneGeddes_snowbaby.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\AnneGeddes_snowbaby.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnAnneGeddes_Wallpaper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnneGeddes_Wallpaper.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\AnneGeddes_Wallpaper.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnAnneGeddeswallpaper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnneGeddeswallpaper.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\AnneGeddeswallpaper.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnasiangirl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnasiangirl.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\asiangirl.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnboys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnboys.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\boys.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnchildrenplayingarmenia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnchildrenplayingarmenia.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\childrenplayingarmenia.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btndalmations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndalmations.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\dalmations.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnelephants_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnelephants.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\elephants.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnflower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnflower.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\flower.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnhand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhand.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\hand.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnharpsealbaby_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnharpsealbaby.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\harpsealbaby.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnhug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhug.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\hug.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnlaptop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlaptop.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\laptop.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnManBaby_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManBaby.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\ManBaby.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnmiminkoodannegeddes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmiminkoodannegeddes.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\miminkoodannegeddes.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnpuppy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpuppy.Click
    ' This path differs from most others only in letter case; Windows paths are not
    ' case-sensitive, so it resolves to the same folder.
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "C:\share\Kids MivoBex Adoption Edition\Wallpaper\puppy.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnsecretofmana_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsecretofmana.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\secretofmana.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnsylvestersonwallpaper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsylvestersonwallpaper.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\sylvestersonwallpaper.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnwings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnwings.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\wings.bmp", SPIF_UPDATEINIFILE)
  End Sub

  Private Sub btnyoungboysplaybrazil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyoungboysplaybrazil.Click
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\youngboysplaybrazil.bmp", SPIF_UPDATEINIFILE)
  End Sub

  ''' <summary>
  ''' Nothing is set up at load: every path is a literal inside its handler, so there is no list to
  ''' fill and no current wallpaper to read.
  ''' </summary>
  Private Sub frmDesktopBackground_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

  End Sub

  Private Sub btnshrek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshrek.Click
    ' The same pattern as the other picture buttons; the file must exist at this exact drive and
    ' folder on the machine running the form.
    SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, "c:\share\kids mivobex adoption edition\wallpaper\shrek.bmp", SPIF_UPDATEINIFILE)
  End Sub
End Class
