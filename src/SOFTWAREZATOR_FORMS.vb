''' <summary>
''' Gives the whole program one shared instance of each form, created when this module is first
''' used.
''' </summary>
Public Module SOFTWAREZATOR_FORMS
Public Property Dialog1 As Dialog1_f = New Dialog1_f()
Public Property WindowsForm1 As WindowsForm1_f = New WindowsForm1_f()
Public Property WindowsForm2 As WindowsForm2_f = New WindowsForm2_f()
End Module
