''' <summary>
''' Form whose txtBind box receives a bind line chosen for display.
''' </summary>
Public Class frmTextBox

End Class
