Public Class frmMain

    ' Mono loads a window while it makes it visible and fails when Load closes it, as the viewers
    ' do when their file is missing; a window made before it is shown loads as it does on .NET.
    Private Sub OpenViewer(ByVal viewer As Form)
        Dim handle As IntPtr = viewer.Handle
        viewer.Show()
    End Sub

    Private Sub miMapViewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMapViewer.Click
        OpenViewer(frmMap)
    End Sub

    Private Sub miLogViewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLogViewer.Click
        OpenViewer(frmLog)
    End Sub

    Private Sub miCommonErrors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCommonErrors.Click
        FrmCommonErrors.Show()
    End Sub

    Private Sub miCommandLineCommands_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCommandLineCommands.Click
        frmCommandLineCommands.Show()
    End Sub
End Class
