''' <summary>
''' Declares the TermForm class with no members, handlers or logic of its own.
''' </summary>
Public Class TermForm

End Class
