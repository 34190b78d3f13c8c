Public Class LogViewerTests

    <Fact>
    Sub ShowsTheLogBesideTheMap()
        Ui.Run(Sub()
                   Dim map As String = Ui.TempFile("room.map", "{}")
                   File.WriteAllText(Path.ChangeExtension(map, ".log"), "hlcsg: done" & vbLf)
                   Forms.frmMain.tbMAPloc.Text = map
                   Forms.frmMain.miLogViewer.PerformClick()
                   Assert.Equal("hlcsg: done" & vbLf, Forms.frmLog.rtbLogFile.Text)
                   Forms.frmLog.Close()
               End Sub)
    End Sub
End Class
