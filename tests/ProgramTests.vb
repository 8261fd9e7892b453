''' <summary>The start, and the main window's About and Exit.</summary>
Public Class ProgramTests

    ' The program's start as My.Application makes it.
    Private Class Start
        Inherits Global.MyPhotoDictionary.My.MyApplication

        ''' <summary>
        ''' Calls the two protected hooks that My.Application's startup uses to build its forms,
        ''' without running a message loop. The test can then check which form types the project's
        ''' settings name.
        ''' </summary>
        Public Function Forms() As Form()
            OnCreateSplashScreen()
            OnCreateMainForm()
            Return {SplashScreen, MainForm}
        End Function
    End Class

    <Fact>
    Public Sub StartShowsTheSplashScreenThenTheMainWindow()
        Dim forms As Form() = New Start().Forms()
        Assert.IsType(Of mySplash)(forms(0))
        Assert.IsType(Of frmPDictMain)(forms(1))
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsDetailsAndClosesOnOk()
        ' The variable is declared outside the Using, so the box can still be checked after the
        ' main window is gone. Click returns only after the modal box has closed.
        Dim about As AboutBox = Nothing
        Using main As frmPDictMain = OpenMain()
            Click(main.AboutToolStripMenuItem, Sub(dialog)
                                                    about = CType(dialog, AboutBox)
                                                    about.OKButton.PerformClick()
                                                End Sub)
        End Using
        Assert.False(about.Visible)
        Assert.Equal("About My Photo Dictionary", about.Text)
        Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
        Assert.Equal("My Photo Dictionary", about.LabelCompanyName.Text)
        Assert.StartsWith("Copyright", about.LabelCopyright.Text)
        Assert.StartsWith("A picture dictionary", about.TextBoxDescription.Text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        Dim main As frmPDictMain = OpenMain()
        ' No answers are given, so Click fails if any dialog comes up. IsDisposed shows that the
        ' main window was closed and disposed, not merely hidden.
        Click(main.ExitToolStripMenuItem1)
        Assert.True(main.IsDisposed)
    End Sub
End Class
