''' <summary>
''' Clicking the button opens a new main form and hides this one.
''' </summary>
Public Class frmAjuda

    Dim novoform1 As frmPrincipal

    Private Sub btnPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrincipal.Click
        ' Each click creates another instance instead of reusing an earlier one.
        novoform1 = New frmPrincipal
        novoform1.Show()
        Me.Hide()

    End Sub


End Class
