''' <summary>
''' Stand-in for the outside Kubuntu_Style control library, which no registry serves:
''' a plain UserControl, since the Options dialog calls no member of its own.
''' </summary>
Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

End Class
