''' <summary>
''' Declares the Form10 class, adding no fields, methods or event handlers here.
''' </summary>
Public Class Form10


End Class
