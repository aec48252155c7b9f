Public Module Program
    ''' <summary>
    ''' The server folder is the one the program is started in.
    ''' </summary>
    <STAThread>
    Public Sub Main()
        folder_path = My.Computer.FileSystem.CurrentDirectory
        Application.Run(WindowsForm2)
    End Sub
End Module
