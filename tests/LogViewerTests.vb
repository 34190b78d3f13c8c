''' <summary>
''' Drives the Log Viewer through the main menu. OpenLog writes a .map and a same-named .log into a
''' fresh temp folder, puts the map path in the main window's box and clicks the menu item. Each
''' test then checks the shown text, the title or the clipboard.
''' </summary>
Public Class LogViewerTests

    ' Opens the Log Viewer for a .map in a folder of its own, with the given log beside it.
    Private Function OpenLog(ByVal mapName As String, ByVal log As String) As String
        Dim map As String = Ui.TempFile(Path.Combine("x.maps", mapName), "{}")
        ' ChangeExtension replaces only the last segment's extension, so the "x.maps" folder keeps
        ' its name and "TEST.MAP" becomes "TEST.log".
        Dim logFile As String = Path.ChangeExtension(map, ".log")
        File.WriteAllText(logFile, log)
        Forms.frmMain.tbMAPloc.Text = map
        Forms.frmMain.miLogViewer.PerformClick()
        Return logFile
    End Function

    <Fact>
    Sub ShowsTheLogBesideAnUpperCaseMap()
        Ui.Run(Sub()
                   Dim log As String = OpenLog("TEST.MAP", "hlcsg: done" & vbLf)
                   Assert.Equal("hlcsg: done" & vbLf, Forms.frmLog.rtbLogFile.Text)
                   Assert.Equal("Log Viewer - " & log, Forms.frmLog.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ShowsNonAsciiTextAsWritten()
        Ui.Run(Sub()
                   OpenLog("room.map", "café")
                   Assert.Equal("café", Forms.frmLog.rtbLogFile.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CopyPutsTheWholeLogOnTheClipboard()
        Ui.Run(Sub()
                   OpenLog("room.map", "line one" & vbLf & "line two")
                   Forms.frmLog.miCopy.PerformClick()
                   Assert.Equal("line one" & vbLf & "line two", Clipboard.GetText())
               End Sub)
    End Sub
End Class
