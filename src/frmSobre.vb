''' <summary>
''' Returns from the about window by showing a new main window and hiding itself.
''' </summary>
Public Class frmSobre

    Dim novoform1 As frmPrincipal

    Private Sub btnPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrincipal.Click
        novoform1 = New frmPrincipal
        novoform1.Show()
        Me.Hide()

    End Sub


End Class
