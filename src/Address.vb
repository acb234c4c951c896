''' <summary>
''' Declares the Address class; this part of the class adds no members or behavior.
''' </summary>
Public Class Address

End Class
