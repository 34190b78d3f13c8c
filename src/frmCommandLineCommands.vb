''' <summary>
''' A form whose OK button closes it, with no other logic.
''' </summary>
Public Class frmCommandLineCommands

    Private Sub btnCLCOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLCOK.Click
        Me.Close()
    End Sub
End Class
