''' <summary>
''' Declares the Alert class; this part of the class adds no members or behavior.
''' </summary>
Public Class Alert

End Class
