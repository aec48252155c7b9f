<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Each test opens the shared window first, so that it is made on its own thread.</summary>
Public MustInherit Class WindowTests
    Protected Sub New()
        ' xUnit builds a new instance for each test, so each test calls Open first; after the
        ' first start it only rechecks the recorded start failure.
        Open()
    End Sub
End Class

Public Class StartTests
    Inherits WindowTests

    <Fact>
    Public Sub OpensTheWindowOnTheFolderItIsStartedIn()
        Assert.True(WindowsForm2.Visible)
        ' OpenedIn was captured when the window was shown, so this shows that Main took
        ' folder_path from the current directory the UI thread was given.
        Assert.Equal(StartFolder, OpenedIn)
    End Sub
End Class

Public Class LaunchTheServerTests
    Inherits WindowTests

    <Fact>
    Public Sub WritesBothFilesFromTheFieldsThenOpensTheFolder()
        Dim folder = NewFolder()
        OnWindow(Sub()
                     ' Controls are set through OnWindow because they may only be touched on the
                     ' thread that made them.
                     WindowsForm2.comboBox1.Text = "false"
                     WindowsForm2.textBox14.Text = "25570"
                     WindowsForm2.worldname.Text = "islands"
                     WindowsForm2.worlddescription.Text = "A test server"
                     WindowsForm2.difficility.Text = "hard"
                 End Sub)

        Dim boxes = Click(WindowsForm2.button1, folder)

        ' The leading newline makes eula=true the file's whole last line, not the tail of a longer
        ' one.
        Assert.EndsWith(Environment.NewLine & "eula=true", File.ReadAllText(IO.Path.Combine(folder, "eula.txt")))
        Dim properties = File.ReadAllLines(IO.Path.Combine(folder, "server.properties"))
        For Each line In {"online-mode=false", "server-port=25570", "level-name=islands", "motd=A test server", "difficulty=hard"}
            Assert.Contains(line, properties)
        Next
        ' Assert.Single fails unless exactly one message box appeared.
        Assert.StartsWith("Minecraft Server Configuration: [SUCCES] : The Server is Configured", Assert.Single(boxes))
        Assert.Equal(100, WindowsForm2.progressBar1.Value)
    End Sub

    <Fact>
    Public Sub ShowsTheErrorAndWritesNothingWhenTheFolderIsMissing()
        Dim missing = IO.Path.Combine(NewFolder(), "missing")
        ' 42 is a marker: if the failing click moved the bar, it would no longer read 42.
        OnWindow(Sub() WindowsForm2.progressBar1.Value = 42)

        Dim boxes = Click(WindowsForm2.button1, missing)

        Assert.Contains("ObtaNix: Could not find a part of the path", Assert.Single(boxes))
        ' The text must name the eula.txt path, so the write of that file is what failed.
        Assert.Contains(missing & "/eula.txt", boxes(0))
        ' The click must not create the missing folder.
        Assert.False(Directory.Exists(missing))
        Assert.Equal(42, WindowsForm2.progressBar1.Value)
    End Sub
End Class

Public Class SelectAnIconTests
    Inherits WindowTests

    <Fact>
    Public Sub CopiesTheChosenPngAsTheServerIcon()
        Dim folder = NewFolder()
        Dim png = IO.Path.Combine(NewFolder(), "icon.png")
        Using icon As New Drawing.Bitmap(64, 64)
            ' A blank 64 by 64 bitmap saved as PNG gives a real PNG file for the file dialog to
            ' return.
            icon.Save(png, Drawing.Imaging.ImageFormat.Png)
        End Using

        Dim boxes = Click(WindowsForm2.button2, folder, png)

        Assert.Equal({"Minecraft Srver Configurator: [SUCCES] : The File is Loaded"}, boxes)
        ' Equal bytes show that the icon was copied unchanged.
        Assert.Equal(File.ReadAllBytes(png), File.ReadAllBytes(IO.Path.Combine(folder, "server-icon.png")))
    End Sub

    <Fact>
    Public Sub RefusesAFileThatIsNotPng()
        Dim folder = NewFolder()
        ' The name contains ".png" but does not end in it, and the content is plain text.
        Dim notes = IO.Path.Combine(NewFolder(), "notes.png.bak")
        File.WriteAllText(notes, "notes")

        Dim boxes = Click(WindowsForm2.button2, folder, notes)

        Assert.Equal({"Minecraft Srver Configurator: [ERROR] : The File is not valid"}, boxes)
        Assert.False(File.Exists(IO.Path.Combine(folder, "server-icon.png")))
    End Sub
End Class
