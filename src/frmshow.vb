''' <summary>
''' Declares the frmshow class with an empty body: no fields, methods or event handlers.
''' </summary>
Public Class frmshow

End Class
