''' <summary>
''' The DoneDone login dialog under its own title.
''' </summary>
Public Class frmMantisLogin
    Inherits frmDoneDoneLogin

    Public Sub New()

        MyBase.New()

        ' Title text ID, in place before the base translates the form on Load.
        Me.Tag = "285"

    End Sub

End Class
