Imports System.Windows.Forms
Imports KidsMivoBexAdoptionEdition.My

''' <summary>
''' Drives the program's windows as a user does, through their default instances.
''' </summary>
Friend Module Ui
    ''' <summary>Pumps messages until done() holds or the seconds run out, and returns done().</summary>
    Function WaitFor(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 10) As Boolean
        Dim deadline As DateTime = DateTime.Now.AddSeconds(seconds)
        While Not done() AndAlso DateTime.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return done()
    End Function

    ''' <summary>Starts as the program does: the splash screen, until it hands over to Form1.</summary>
    Function Start() As Form1
        Dim splash As SplashScreen1 = MyProject.Forms.SplashScreen1
        splash.Show()
        WaitFor(Function() Not splash.Visible)
        Return MyProject.Forms.Form1
    End Function

    Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Application.DoEvents()
    End Sub
End Module
