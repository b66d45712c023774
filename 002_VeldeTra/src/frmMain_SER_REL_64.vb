Public Class frmMain_SER_REL_64

End Class
