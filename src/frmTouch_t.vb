''' <summary>
''' Handles its base class's Load event with an empty handler, so loading runs no code of its own.
''' </summary>
Public Class frmTouch_t

    Private Sub frmTouch_t_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
