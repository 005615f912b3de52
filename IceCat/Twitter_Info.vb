''' <summary>
''' Declares the public Twitter_Info class so that other code can refer to a type by that name.
''' </summary>
Public Class Twitter_Info

End Class
