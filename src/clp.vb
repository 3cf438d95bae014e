''' <summary>
''' Clipboard history window; it adds no behaviour of its own here.
''' </summary>
Public Class clp

End Class
