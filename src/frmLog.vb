Imports System.Text.Encoding
Imports System.IO

Public Class frmLog

    Private Sub frmLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strLogFileName As String
        Try
            ' Replace swaps every ".map" in the path, folder names included, and is
            ' case-sensitive, so ".MAP" is left unchanged.
            strLogFileName = frmMain.tbMAPloc.Text.Replace(".map", ".log")
            ' Reads as ASCII without byte order mark detection, so bytes above 127 show as "?".
            Dim sr As StreamReader = New StreamReader(strLogFileName, ASCII, False)
            rtbLogFile.Text = sr.ReadToEnd
        Catch ex As Exception
            MsgBox("Unable to load logfile." & vbCr & "Logfile may not exist, or wrong folder specified. Check your settings.", MsgBoxStyle.Critical, "Unable to load logfile")
            Close()
        End Try
        Text = "Log Viewer - " & frmMain.tbMAPloc.Text.Replace(".map", ".log")
    End Sub

    Private Sub mi3Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miClose.Click
        Close()
    End Sub

    Private Sub miCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCopy.Click
        rtbLogFile.SelectAll()
        ' The Ctrl+C keystroke goes to whichever control has focus.
        SendKeys.Send("^(c)")
        rtbLogFile.DeselectAll()
    End Sub
End Class
