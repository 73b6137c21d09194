''' <summary>
''' Empty class body; the tests reach Def through MyProject.Forms as a form.
''' </summary>
Public Class Def

End Class
