''' <summary>
''' Declares a class that adds no members, fields or behavior of its own.
''' </summary>
Public Class frmChart

End Class
