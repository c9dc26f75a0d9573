''' <summary>
''' Has no code of its own; tests expect none open after loading.
''' </summary>
Public Class Loadingafrm

End Class
