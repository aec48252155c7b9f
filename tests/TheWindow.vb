''' <summary>
''' The program, started once by its own Sub Main from a new temporary folder, on a thread of its
''' own, as the window that every test shares.
''' </summary>
Friend Module TheWindow
    Public StartFolder As String
    ''' <summary>folder_path as it was when the window was shown.</summary>
    Public OpenedIn As Object
    Private failure As Exception

    Public Function NewFolder() As String
        Return Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
    End Function

    Public Sub Open()
        If StartFolder Is Nothing Then
            StartFolder = NewFolder()
            Dim shown As New ManualResetEventSlim()
            Dim ui As New Thread(Sub()
                                     Try
                                         Environment.CurrentDirectory = StartFolder
                                         AddHandler WindowsForm2.Shown, Sub()
                                                                            OpenedIn = folder_path
                                                                            shown.Set()
                                                                        End Sub
                                         Program.Main()
                                     Catch ex As Exception
                                         failure = ex
                                         shown.Set()
                                     End Try
                                 End Sub)
            ui.SetApartmentState(ApartmentState.STA)
            ui.IsBackground = True
            ui.Start()
            Assert.True(shown.Wait(60000), "The window did not open")
        End If
        Assert.True(failure Is Nothing, "The start failed: " & failure?.ToString())
    End Sub

    ''' <summary>Runs the steps on the window's thread.</summary>
    Public Sub OnWindow(steps As MethodInvoker)
        WindowsForm2.Invoke(steps)
    End Sub

    ''' <summary>
    ''' Clicks a button of the window with folder_path pointed at folder. A file dialog that it
    ''' opens is answered with chosenFile; each message box is read and closed. Returns the caption
    ''' and text of each message box.
    ''' </summary>
    Public Function Click(button As Button, folder As String, Optional chosenFile As String = Nothing) As List(Of String)
        Dim boxes As New List(Of String)
        OnWindow(Sub()
                     folder_path = folder
                     WindowsForm2.openFileDialog1.FileName = chosenFile
                     Using timer As New Windows.Forms.Timer With {.Interval = 100}
                         AddHandler timer.Tick, Sub() Answer(boxes)
                         timer.Start()
                         button.PerformClick()
                     End Using
                 End Sub)
        Return boxes
    End Function

    Private Sub Answer(boxes As List(Of String))
        For Each box In Application.OpenForms.Cast(Of Form)().ToArray()
            If box Is WindowsForm2 OrElse Not box.Visible Then Continue For
            ' Under Mono a message box is a form that keeps its text in this field.
            Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If text Is Nothing Then
                box.AcceptButton.PerformClick()
            Else
                boxes.Add(box.Text & ": " & text.GetValue(box))
                box.DialogResult = DialogResult.OK
            End If
        Next
    End Sub
End Module
