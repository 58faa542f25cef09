''' <summary>
''' Sets Internet Explorer's home page: the value "Start Page" of the current user's
''' Internet Explorer\Main key.
''' </summary>
Public Class frmIEHomePage
    Private Const IEMainKey As String = "HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main"

    Private Sub frmIEHomePage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtHomePage.Text = My.Computer.Registry.GetValue(IEMainKey, "Start Page", "")
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        My.Computer.Registry.SetValue(IEMainKey, "Start Page", txtHomePage.Text)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
