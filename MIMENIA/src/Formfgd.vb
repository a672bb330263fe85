''' <summary>
''' Declares a class that has no members or behaviour of its own.
''' </summary>
Public Class Formfgd

End Class
