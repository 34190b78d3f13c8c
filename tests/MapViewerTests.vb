''' <summary>
''' Opens the Map Viewer from the main menu with the path in the map box. The tests check the loaded
''' text and title, that Save As writes the editor text, and that a missing file raises one error
''' dialog and disposes the viewer.
''' </summary>
Public Class MapViewerTests

    <Fact>
    Sub ShowsTheMapNamedInTheBox()
        Ui.Run(Sub()
                   Dim map As String = Ui.TempFile("room.map", "{" & vbLf & """classname"" ""worldspawn""" & vbLf & "}")
                   Forms.frmMain.tbMAPloc.Text = map
                   Forms.frmMain.miMapViewer.PerformClick()
                   Assert.Equal(File.ReadAllText(map), Forms.frmMap.rtbMapCont.Text)
                   Assert.Equal("Map Viewer - " & map, Forms.frmMap.Text)
                   Forms.frmMap.Close()
               End Sub)
    End Sub

    <Fact>
    Sub SaveAsWritesExactlyTheEditorText()
        Ui.Run(Sub()
                   Forms.frmMain.tbMAPloc.Text = Ui.TempFile("room.map", "{" & vbLf & "}")
                   Forms.frmMain.miMapViewer.PerformClick()
                   ' "room.map" becomes "room.copy.map" in the same temp folder, so the saved copy
                   ' sits beside the original.
                   Dim saved As String = Path.ChangeExtension(Forms.frmMain.tbMAPloc.Text, ".copy.map")
                   Forms.frmMap.sfdMapFile.FileName = saved
                   ' Disposing the timer at End Using stops it, so dialogs are answered only while
                   ' the click runs.
                   Using Ui.AnswerDialogs()
                       Forms.frmMap.mi2SaveAs.PerformClick()
                   End Using
                   Assert.Equal(Forms.frmMap.rtbMapCont.Text, File.ReadAllText(saved))
                   Forms.frmMap.Close()
               End Sub)
    End Sub

    <Fact>
    Sub NoFileShowsTheErrorAndCloses()
        Ui.Run(Sub()
                   Dim viewer As Form = Forms.frmMap
                   Dim answered As New List(Of String)
                   Forms.frmMain.tbMAPloc.Text = Path.Combine(Path.GetTempPath(), "no such folder", "none.map")
                   Using Ui.AnswerDialogs(answered)
                       Forms.frmMain.miMapViewer.PerformClick()
                   End Using
                   ' AnswerDialogs records each modal dialog's title before accepting it, so this
                   ' expects exactly one dialog.
                   Assert.Equal({"Unable to load the specified .map file"}, answered)
                   Assert.True(viewer.IsDisposed)
               End Sub)
    End Sub
End Class
