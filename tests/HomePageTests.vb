Imports Microsoft.Win32
Imports NUnit.Framework
Imports KidsMivoBexAdoptionEdition.My

Public Class HomePageTests
    Private Const IEMainKey As String = "HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main"

    <Test>
    Public Sub OKWritesTheHomePageWhichShowsAgainAndCancelLeavesIt()
        Dim original As Object = Registry.GetValue(IEMainKey, "Start Page", Nothing)
        Try
            Dim main As Form1 = Start()
            main.btnIEHomePage.PerformClick()
            Dim page As frmIEHomePage = MyProject.Forms.frmIEHomePage
            page.txtHomePage.Text = "http://www.adoption.org/"
            page.btnOK.PerformClick()
            Assert.That(page.IsDisposed, [Is].True)
            Assert.That(Registry.GetValue(IEMainKey, "Start Page", Nothing), [Is].EqualTo("http://www.adoption.org/"))

            main.btnIEHomePage.PerformClick()
            page = MyProject.Forms.frmIEHomePage
            Assert.That(page.txtHomePage.Text, [Is].EqualTo("http://www.adoption.org/"))
            page.txtHomePage.Text = "http://www.bethany.org"
            page.btnCancel.PerformClick()
            Assert.That(page.IsDisposed, [Is].True)
            Assert.That(Registry.GetValue(IEMainKey, "Start Page", Nothing), [Is].EqualTo("http://www.adoption.org/"))
        Finally
            CloseAll()
            If original Is Nothing Then
                Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).DeleteValue("Start Page", False)
            Else
                Registry.SetValue(IEMainKey, "Start Page", original)
            End If
        End Try
    End Sub
End Class
