''' <summary>
''' Declares an empty class, accessible only within its own assembly.
''' </summary>
Friend Class Form2

End Class
