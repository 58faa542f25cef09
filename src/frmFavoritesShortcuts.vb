Public Class frmFavoritesShortcuts

    ''' <summary>
    ''' Saves an Internet shortcut named Title to the current user's Favorites folder. Title becomes
    ''' the file name, so it must not contain characters such as \ / : * ? " &lt; &gt; |, or the
    ''' path is invalid and CreateText throws. Nothing here catches that, so the exception reaches
    ''' the calling click handler.
    ''' </summary>
    Public Sub CreateShortcut(ByVal Title As String, ByVal URL As String)

        Dim FavoritesPath As String = Environment.GetFolderPath(Environment.SpecialFolder.Favorites)
        Dim sw As IO.StreamWriter
        ' CreateText replaces any existing file of the same name, so a second click on the same
        ' button rewrites the shortcut rather than adding another.
        sw = IO.File.CreateText(FavoritesPath & "\" & Title & ".url")
        ' The section header and URL= key make this a file the shell opens as a link.
        sw.WriteLine("[InternetShortcut]")
        sw.WriteLine("URL=" & URL)
        ' Close flushes the buffered lines. Without it the file can stay empty and locked.
        sw.Close()

    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub KidsMivoBexWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsMivoBexWebsiteToolStripMenuItem.Click
        ' Launches Internet Explorer from a fixed install path, and the default browser where that
        ' file is missing.
        Try
            Process.Start("C:\Program Files\Internet Explorer\IExplore.exe", "http://www.vendor-site.example")
        Catch ex As System.ComponentModel.Win32Exception
            Process.Start("http://www.vendor-site.example")
        End Try
    End Sub

    Private Sub AboutKidsMivoBexAdoptionEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsMivoBexAdoptionEditionToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' Enter also raises this click, because btnOK is the form's AcceptButton.
    ''' </summary>
    Private Sub btnOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Esc also raises this click, because btnCancel is the form's CancelButton.
    ''' </summary>
    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each button handler passes its own Title. Two buttons with the same Title would write to one
    ''' file, the later click replacing the earlier shortcut.
    ''' </summary>
    Private Sub btnAmericanAdoptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmericanAdoptions.Click
        CreateShortcut("American Adoptions", "http://www.americanadoptions.com")
    End Sub

    Private Sub btnAdoptionNetwork_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdoptionNetwork.Click
        CreateShortcut("Adoption Network", "http://www.adoptionnetwork.com")
    End Sub

    Private Sub btnBethany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBethany.Click
        CreateShortcut("Bethany", "http://www.bethany.org")
    End Sub

    Private Sub btnAdoptioncom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdoptioncom.Click
        CreateShortcut("Adoption.com", "http://www.adoption.com/")
    End Sub

    Private Sub btnAdoptingorg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdoptingorg.Click
        CreateShortcut("Adopting.org", "http://www.adopting.org/")
    End Sub

    Private Sub btnAdoptUSKids_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdoptUSKids.Click
        CreateShortcut("Adopt US Kids", "http://www.adoptuskids.org/")
    End Sub

    Private Sub btnChildWelfaregov_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChildWelfaregov.Click
        CreateShortcut("Child Welfare.gov", "http://www.childwelfare.gov/adoption/index.cfm")
    End Sub

    Private Sub btnAdoptionorg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdoptionorg.Click
        CreateShortcut("Adoption.org", "http://www.adoption.org/")
    End Sub

    Private Sub btneMedlinePlusAdoption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btneMedlinePlusAdoption.Click
        CreateShortcut("MedlinePlus Adoption", "http://www.nlm.nih.gov/medlineplus/adoption.html")
    End Sub

    Private Sub btnNationalAdoptionCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNationalAdoptionCenter.Click
        CreateShortcut("National Adoption Center - adopt.org", "http://www.adopt.org/")
    End Sub

    Private Sub btnadoptionaboutcom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadoptionaboutcom.Click
        CreateShortcut("adoption.about.com", "http://adoption.about.com/")
    End Sub

    Private Sub btnLittleAngelAdoptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLittleAngelAdoptions.Click
        CreateShortcut("Little Angel Adoptions", "http://www.LittleAngelAdoptions.com")
    End Sub

    Private Sub btnKidsaveorg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKidsaveorg.Click
        CreateShortcut("Kidsave.org", "http://www.Kidsave.org")
    End Sub

    Private Sub btnTheAdoptionGuide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTheAdoptionGuide.Click
        CreateShortcut("The Adoption Guide", "http://www.theadoptionguide.com/")
    End Sub

    Private Sub btnUSCitizenshipAdoption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUSCitizenshipAdoption.Click
        ' The URL is written verbatim after URL= on a single line, so it must not contain line
        ' breaks. The query string needs no escaping here.
        CreateShortcut("US Citizenship - Adoption", "http://www.uscis.gov/portal/site/uscis/menuitem.eb1d4c2a3e5b9ac89243c6a7543f6d1a/?vgnextoid=063807b03d92b010VgnVCM10000045f3d6a1RCRD&vgnextchannel=063807b03d92b010VgnVCM10000045f3d6a1RCRD")
    End Sub

    Private Sub btnTravelstategov_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTravelstategov.Click
        CreateShortcut("Travel State.gov", "http://travel.state.gov/family/family_1732.html")
    End Sub

    Private Sub btninternationaladoptioncom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btninternationaladoptioncom.Click
        CreateShortcut("international adoption.com", "http://international.adoption.com/")
    End Sub

    Private Sub btnRainbowKids_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRainbowKids.Click
        CreateShortcut("Rainbow Kids", "http://www.rainbowkids.com/")
    End Sub

    Private Sub btnPreciousorg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreciousorg.Click
        CreateShortcut("Precious.org", "http://www.precious.org/")
    End Sub

    Private Sub btnLittleMiraclesorg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLittleMiraclesorg.Click
        CreateShortcut("Little Miracles.org", "http://www.littlemiracles.org/")
    End Sub

    Private Sub btnChildrensHope_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChildrensHope.Click
        CreateShortcut("Childrens Hope", "http://www.childrenshope.com/")
    End Sub

    Private Sub btnHoltInternational_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHoltInternational.Click
        CreateShortcut("Holt International", "http://www.holtinternational.org")
    End Sub

    Private Sub btnAdoptiveFamilies_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdoptiveFamilies.Click
        CreateShortcut("Adoptive Families", "http://www.adoptivefamilies.com")
    End Sub

    Private Sub btnHeartGallery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeartGallery.Click
        CreateShortcut("Heart Gallery", "http://www.heartgalleryofamerica.org/")
    End Sub
End Class
