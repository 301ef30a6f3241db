<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on a UI thread of its own, with the program's forms as My.Forms gives them to
''' that thread, and answers the modal windows the program opens.
''' </summary>
Friend Module Program

    Friend Class Start
        Inherits Pish_shomare.My.MyApplication
        ''' <summary>Creates the main form as the application framework does, and shows it.</summary>
        Function MainFormShown() As Pish_shomare.Form1
            OnCreateMainForm()
            MainForm.Show()
            Return MainForm
        End Function
    End Class

    ReadOnly Property Forms As Pish_shomare.My.MyProject.MyForms
        Get
            Return Pish_shomare.My.MyProject.Forms
        End Get
    End Property

    Sub OnUI(ByVal steps As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim t As New Threading.Thread(
            Sub()
                Try
                    steps()
                Catch ex As Exception
                    failure = ExceptionDispatchInfo.Capture(ex)
                Finally
                    For Each f In Application.OpenForms.OfType(Of Form).ToArray()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' From a timer on the UI thread, accepts every modal window each time it opens, as a user pressing
    ''' its default button would, and returns the text each one showed.
    ''' </summary>
    Function AnswerDialogs() As List(Of String)
        Dim shown As New List(Of Form), texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                shown.RemoveAll(Function(w) Not w.Visible)
                For Each f In Application.OpenForms.OfType(Of Form).Where(Function(w) w.Modal AndAlso w.Visible AndAlso Not shown.Contains(w)).ToArray()
                    shown.Add(f)
                    Dim message = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    texts.Add(If(message Is Nothing, f.Text, f.Text & ": " & message.GetValue(f)))
                    f.BeginInvoke(New MethodInvoker(AddressOf f.AcceptButton.PerformClick))
                Next
            End Sub
        timer.Start()
        Return texts
    End Function
End Module
