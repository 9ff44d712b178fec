''' <summary>
''' Answers the windows that open while a test runs a step, so that no test waits on a modal
''' dialog. Each handler is given the next window that appears (the newest, where a window opens
''' another while it loads), in order, from a timer that runs inside the dialog's message loop.
''' </summary>
Module Dialogs
    Public Sub Answer(ByVal stepToRun As Action, ByVal ParamArray handlers() As Action(Of Form))
        Dim seen As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim nextHandler As Integer = 0
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso Not seen.Contains(x))
                If nextHandler < handlers.Length AndAlso f IsNot Nothing Then
                    seen.Add(f)
                    nextHandler += 1
                    handlers(nextHandler - 1)(f)
                End If
            End Sub
        timer.Start()
        Try
            stepToRun()
        Finally
            timer.Dispose()
        End Try
        Assert.Equal(handlers.Length, nextHandler)
    End Sub

    ''' <summary>Runs the action on the window's message loop once the handler has returned.</summary>
    Public Sub Later(ByVal f As Form, ByVal action As Action)
        f.BeginInvoke(New MethodInvoker(Sub() action()))
    End Sub

    ''' <summary>Records the window's caption, then clicks its button with that text.</summary>
    Public Function Press(ByVal captions As List(Of String), ByVal text As String) As Action(Of Form)
        Return Sub(f)
                   captions.Add(f.Text)
                   Later(f, Sub() f.Controls.OfType(Of Button)().First(Function(b) b.Text = text).PerformClick())
               End Sub
    End Function
End Module
