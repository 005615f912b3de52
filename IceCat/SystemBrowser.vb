''' <summary>
''' Declares the public SystemBrowser class so that other code can refer to a type by that name.
''' </summary>
Public Class SystemBrowser

End Class
