''' <summary>
''' Loads the text of the .map file named in the main form's path box into an editable text box on
''' load, and can save that text to a file picked in a save dialog.
''' </summary>
Public Class frmMap

    Private Sub frmMap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The path is read from the main form each time this form loads, so it follows the
            ' setting at that moment.
            Dim sMap As String = frmMain.tbMAPloc.Text
            Dim srStream As New IO.StreamReader(sMap)

            rtbMapCont.Text = srStream.ReadToEnd
            srStream.Close()
        Catch ex As Exception
            ' Any failure opening or reading the file ends up here, so the user is warned and the
            ' viewer closes.
            MsgBox("Unable to load the specified .map file." & vbCr & _
                "The file may not exist, or wrong folder specified. Check your settings.", _
                MsgBoxStyle.Critical, "Unable to load the specified .map file")
            Me.Close()
        End Try

        ' Me.Close does not leave this method, so the title is set even after a failed load.
        Me.Text = "Map Viewer" & " - " & frmMain.tbMAPloc.Text
    End Sub

    Private Sub mi2SaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mi2SaveAs.Click
        ' Nothing is written unless the user confirms the dialog with OK.
        If sfdMapFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' CreateText overwrites any existing file (the save dialog asks first), and Write
            ' writes exactly the editor contents.
            Dim StrmOut As IO.StreamWriter = IO.File.CreateText(sfdMapFile.FileName)
            ' Write the .map file contents.
            StrmOut.Write(rtbMapCont.Text)
            ' Close the stream, all tasks completed.
            StrmOut.Close()
        End If
    End Sub

    Private Sub mi2Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mi2Close.Click
        Me.Close()
    End Sub


    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

    End Sub

End Class
