''' <summary>
''' Checks that each help window opened from the main menu shows and that its close or OK button
''' disposes it. The window is fetched from the default forms before the click, so the assertions
''' follow the same instance the menu item shows.
''' </summary>
Public Class HelpWindowsTests

    <Fact>
    Sub CommonErrorsOpensAndCloseClosesIt()
        Ui.Run(Sub()
                   Dim window As FrmCommonErrors = Forms.FrmCommonErrors
                   Forms.frmMain.miCommonErrors.PerformClick()
                   Assert.True(window.Visible)
                   window.btnCommonErrorsClose.PerformClick()
                   Assert.True(window.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Sub CommandLineCommandsOpensAndOkClosesIt()
        Ui.Run(Sub()
                   Dim window As frmCommandLineCommands = Forms.frmCommandLineCommands
                   Forms.frmMain.miCommandLineCommands.PerformClick()
                   Assert.True(window.Visible)
                   Assert.Equal("-dev", window.tbCLC1.Text)
                   window.btnCLCOK.PerformClick()
                   Assert.True(window.IsDisposed)
               End Sub)
    End Sub
End Class
