Partial Class frmSettings
    Inherits RallaLin.frmFormBase

End Class
