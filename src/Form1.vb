''' <summary>
''' Main hub window: each button shows the default instance of another settings form, and the About
''' item shows the about box. Every exit path (the Close menu item, OK, Cancel, or the window's own
''' close box) also closes the splash screen. This works because each of those handlers calls it,
''' and FormClosed calls it as well.
''' </summary>
Public Class Form1
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
        SplashScreen1.Close()
    End Sub

    Private Sub AboutKidsMivoBexAdoptionEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsMivoBexAdoptionEditionToolStripMenuItem.Click
        ' Show rather than ShowDialog leaves this window usable while the about box stays open.
        AboutBox1.Show()
    End Sub

    Private Sub KidsMivoBexWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsMivoBexWebsiteToolStripMenuItem.Click
        ' The browser path is fixed; where no executable exists there, the default browser opens
        ' the address.
        Try
            System.Diagnostics.Process.Start("C:\Program Files\Internet Explorer\IExplore.exe", "http://www.product-site.example")
        Catch ex As System.ComponentModel.Win32Exception
            ' Only a Win32Exception is caught here; passing the bare address lets the shell open
            ' it with whatever handler is registered for http.
            System.Diagnostics.Process.Start("http://www.product-site.example")
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
        SplashScreen1.Close()
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        SplashScreen1.Close()
    End Sub


    Private Sub btnDesktopBackground_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesktopBackground.Click
        ' This uses the form's default instance, so repeated clicks bring up the same window while
        ' it remains open.
        frmDesktopBackground.Show()
    End Sub

    Private Sub btnDesktopShortcuts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesktopShortcuts.Click
        frmDesktopShortcuts.Show()
    End Sub

    Private Sub btnStartMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartMenu.Click
        frmStartMenuShortcuts.Show()
    End Sub


    Private Sub btnIEHomePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIEHomePage.Click
        frmIEHomePage.Show()
    End Sub

    Private Sub btnFavoritesMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFavoritesMenu.Click
        frmFavoritesShortcuts.Show()
    End Sub

    ''' <summary>
    ''' This handler catches closes that bypass the buttons, such as the title-bar close box.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        SplashScreen1.Close()
    End Sub
End Class
