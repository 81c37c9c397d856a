''' <summary>
''' An empty class that adds no members or behaviour of its own.
''' </summary>
Public Class frmFormBase

End Class
