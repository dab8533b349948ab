''' <summary>
''' A short note on Professor Irving Finkel. It holds no logic; its OK button closes it.
''' </summary>
Public Class Finkel

End Class
