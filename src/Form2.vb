''' <summary>
''' Declares no members of its own; Form1's HTML coding tool menu opens it.
''' </summary>
Class Form2

End Class
