Module Program
    ''' <summary>
    ''' Runs the default instance Form1, the one that every other window calls.
    ''' </summary>
    <STAThread>
    Sub Main()
        Application.Run(Form1)
    End Sub
End Module
