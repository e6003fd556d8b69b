''' <summary>
''' The start: the modules reach the window as Form1 (its default instance), so that is the one
''' that runs.
''' </summary>
Module Program
    <STAThread>
    Sub Main()
        Application.EnableVisualStyles()
        Application.Run(Form1)
    End Sub
End Module
