''' <summary>
''' Code-behind for the notice window that locked features open.
''' </summary>
Public Class frmDemo

End Class
