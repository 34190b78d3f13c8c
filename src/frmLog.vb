Imports System.Text.Encoding
Imports System.IO

Public Class frmLog

    Private Sub frmLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strLogFileName As String
        Try
            ' The log is the .map's own path with its extension changed.
            strLogFileName = Path.ChangeExtension(frmMain.tbMAPloc.Text, ".log")
            ' [Default] is Encoding.Default from the imported System.Text.Encoding, so files are
            ' read with the system code page unless the True flag finds a byte order mark that
            ' names another encoding.
            Dim sr As StreamReader = New StreamReader(strLogFileName, [Default], True)
            rtbLogFile.Text = sr.ReadToEnd
            sr.Close()
        Catch ex As Exception
            MsgBox("Unable to load logfile." & vbCr & "Logfile may not exist, or wrong folder specified. Check your settings.", MsgBoxStyle.Critical, "Unable to load logfile")
            ' Any failure, such as a missing file or a bad path, ends up here.
            Close()
        End Try
        ' The title shows the log path, recomputed from the .map box.
        Text = "Log Viewer - " & Path.ChangeExtension(frmMain.tbMAPloc.Text, ".log")
    End Sub

    Private Sub miClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miClose.Click
        Close()
    End Sub

    Private Sub miCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCopy.Click
        ' Copy only takes the selection, so the whole text is selected first.
        rtbLogFile.SelectAll()
        rtbLogFile.Copy()
        rtbLogFile.DeselectAll()
    End Sub
End Class
