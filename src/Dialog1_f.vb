''' <summary>
''' An empty window class with no members of its own; SOFTWAREZATOR_FORMS holds its shared instance.
''' </summary>
Public Class Dialog1_f
    Inherits System.Windows.Forms.Form
End Class
