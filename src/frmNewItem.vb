''' <summary>
''' Empty class declaration with no fields, methods or handlers in its body.
''' </summary>
Public Class frmNewItem

End Class
