Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on a UI thread of its own, with its own default forms, and answers the
''' modal dialogs that the program opens as a person would.
''' </summary>
Module Ui

    ' The program's default form instances (frmMain and the windows it opens) on this thread.
    ReadOnly Property Forms As The_Compilator.My.MyProject.MyForms
        Get
            Return The_Compilator.My.MyProject.Forms
        End Get
    End Property

    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        If Not thread.Join(TimeSpan.FromSeconds(30)) Then Throw New TimeoutException("A window is still waiting for a person.")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Clicks the AcceptButton of each modal dialog that opens while the timer runs, and notes its title.
    Function AnswerDialogs(Optional ByVal answered As List(Of String) = Nothing) As Windows.Forms.Timer
        Dim timer As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each form As Form In Application.OpenForms
                                       If form.Modal AndAlso form.AcceptButton IsNot Nothing Then
                                           If answered IsNot Nothing Then answered.Add(form.Text)
                                           form.AcceptButton.PerformClick()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return timer
    End Function

    Function TempFile(ByVal name As String, ByVal text As String) As String
        Dim file As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName(), name)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.WriteAllText(file, text)
        Return file
    End Function
End Module
