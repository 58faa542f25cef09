''' <summary>
''' The startup form. It shows the program's name, then opens Form1 and stays open hidden, so
''' that closing it from Form1 ends the program.
''' </summary>
Public Class SplashScreen1
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Form1.Show()
        Me.Hide()
    End Sub
End Class
