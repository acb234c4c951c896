''' <summary>
''' Declares the Contact class; this part of the class adds no members or behavior.
''' </summary>
Public Class Contact

End Class
