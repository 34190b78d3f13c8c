''' <summary>
''' Loads a fixed online page into the browser control when the form opens, and the close button
''' dismisses it.
''' </summary>
Public Class FrmCommonErrors

    Private Sub FrmCommonErrors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This fetches the page from the network each time the form opens.
        wbCommonErrors.Navigate("http://www.compilator-docs.example/projects/thecompilator/CommonErrors/common_errors.html")
    End Sub

    Private Sub btnCommonErrorsClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommonErrorsClose.Click
        Me.Close()
    End Sub
End Class
