Public Class ProjectForm

End Class
