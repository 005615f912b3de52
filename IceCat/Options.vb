''' <summary>
''' Declares the public Options class so that other code can refer to a type by that name.
''' </summary>
Public Class Options


End Class
