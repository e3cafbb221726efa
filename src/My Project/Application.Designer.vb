Namespace My

    ''' <summary>
    ''' The program's start: the compiler's Sub Main runs this application, which opens Form1 as
    ''' its main form.
    ''' </summary>
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Money_Calculator.Form1
        End Sub
    End Class
End Namespace
