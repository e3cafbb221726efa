' The window tests share one display and open modal windows: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Closes each modal window that opens while a test's action runs, as a user would, so that the
''' action returns, and keeps what each one said.
''' </summary>
Friend Module ModalWindows

    ''' <summary>
    ''' Runs the action and returns, for each modal window it opened, a message box's text or else
    ''' the window's type and title ("Form2: Settings").
    ''' </summary>
    Function CloseEach(action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If open.Modal AndAlso open.Visible Then
                        ' Mono's message box draws its text itself and keeps it in this field.
                        Dim message = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(open)
                        seen.Add(If(message, open.GetType().Name & ": " & open.Text))
                        open.Close()
                    End If
                Next
            End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Return seen
    End Function
End Module
