''' <summary>Helpers for driving forms in tests: show a form, let its events run, answer modal windows.</summary>
Public Module Ui
    ''' <summary>Lets queued window messages (Load, Shown, paints, timers) run.</summary>
    Public Sub Pump(Optional times As Integer = 5)
        For i = 1 To times
            Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>Runs an action; each modal window opened meanwhile is recorded by its caption and handed to answer (which closes it), or else closed.</summary>
    Public Function AnswerDialogs(action As Action, Optional answer As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
                    If f.Modal AndAlso Not Equals(f.Tag, "answered") Then
                        f.Tag = "answered"
                        seen.Add(f.Text)
                        If answer Is Nothing Then f.Close() Else answer(f)
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function
End Module
