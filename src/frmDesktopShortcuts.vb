' Each site button saves an Internet Shortcut (.url) file for one fixed address on the current
' user's desktop by passing a hard-coded title and URL to CreateShortcut, which alone does the
' file writing. The menu items either open the program's homepage in a browser or show AboutBox1,
' while OK, Cancel and the Close menu item all just close the form. No fields or shared state are
' kept, so clicks are independent and may come in any order or be repeated.
Imports System.IO

Public Class frmDesktopShortcuts
    ''' <summary>
    ''' Builds the path from the desktop folder plus Title plus ".url", so Title "Bethany" becomes
    ''' "&lt;Desktop&gt;\Bethany.url". Title goes into the file name as is, so callers must pass
    ''' names valid on the file system; every title used below holds only letters, spaces, dots and
    ''' hyphens.
    ''' </summary>
    Sub CreateShortcut(ByVal Title As String, ByVal URL As String)
        Dim Desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)

        ' File.CreateText creates the file or truncates an existing one, so clicking the same
        ' button twice leaves one shortcut holding the latest content rather than a second copy.
        Dim sw As StreamWriter = File.CreateText(Desktop + "\" + Title + ".url")
        ' The section header followed by a URL= key is the INI-style layout Windows reads for .url
        ' files; the URL is written verbatim with no escaping.
        sw.WriteLine("[InternetShortcut]")
        sw.WriteLine("URL=" + URL)
        ' Closing the writer flushes its buffer to disk and releases the file handle; before this
        ' the file may still be empty or locked.
        sw.Close()
    End Sub

    ''' <summary>
    ''' The Close menu item, OK and Cancel end the form the same way, with no confirmation and
    ''' nothing to save.
    ''' </summary>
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
        ' Starts Internet Explorer from this fixed path, or the default browser where it is missing.
        Try
            System.Diagnostics.Process.Start("C:\Program Files\Internet Explorer\IExplore.exe", "http://www.homepage.example")
        Catch ex As System.ComponentModel.Win32Exception
            ' Only Win32Exception, which Process.Start throws when the executable path cannot be
            ' started, leads here; this second call is not guarded, so any failure in it reaches
            ' the click handler's caller.
            System.Diagnostics.Process.Start("http://www.homepage.example")
        End Try
    End Sub

    Private Sub AboutKidsMivoBexAdoptionEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsMivoBexAdoptionEditionToolStripMenuItem.Click
        ' AboutBox1 refers to the Visual Basic default form instance, and Show opens it
        ' modelessly, so this form stays usable while the about box is open.
        AboutBox1.Show()
    End Sub
    ''' <summary>
    ''' These suffixed handlers are the ones actually wired to the buttons through Handles.
    ''' </summary>
    Private Sub btnOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnAmericanAdoptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmericanAdoptions.Click
        ' Every site handler follows this pattern, so adding a site means adding a button and one
        ' such call with its own title and address.
        CreateShortcut("American Adoptions", "http://www.americanadoptions.com")
    End Sub

    Private Sub btnAdoptionNetwork_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdoptionNetwork.Click
        CreateShortcut("Adoption Network", "http://www.adoptionnetwork.com")
    End Sub

    Private Sub btnBethany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBethany.Click
        CreateShortcut("Bethany", "http://www.bethany.org")
    End Sub

    Private Sub btnAdoptioncom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdoptioncom.Click
        ' The title's own dot stays in the name, giving "Adoption.com.url" on the desktop; the
        ' extension is still .url.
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
        ' The hyphen and spaces pass straight into the file name, giving "National Adoption Center
        ' - adopt.org.url".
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
        ' The long query string, with its ampersands and equals signs, goes onto the single URL=
        ' line unchanged, since CreateShortcut does no encoding.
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
        ' As with the other buttons, a shortcut with this title already on the desktop is
        ' overwritten, not duplicated.
        CreateShortcut("Heart Gallery", "http://www.heartgalleryofamerica.org/")
    End Sub
End Class
