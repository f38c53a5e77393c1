Public Class frmCBS

End Class
