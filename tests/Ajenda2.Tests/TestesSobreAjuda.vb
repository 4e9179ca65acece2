''' <summary>
''' Checks that the about and help windows open from the main menu and hide the main window, and
''' that their button hides them and shows a new main window rather than the hidden one.
''' </summary>
Public Class TestesSobreAjuda
    Inherits Janelas

    Private ReadOnly principal As New frmPrincipal

    Public Sub New()
        principal.Show()
    End Sub

    <Fact>
    Public Sub Sobre_AbreDoMenuEVoltaAPrincipal()
        principal.MnuAcercaDe.PerformClick()
        Dim sobre = Aberta(Of frmSobre)()
        Assert.False(principal.Visible)
        sobre.btnPrincipal.PerformClick()
        Assert.False(sobre.Visible)
        Assert.NotSame(principal, Aberta(Of frmPrincipal)())
    End Sub

    <Fact>
    Public Sub Ajuda_AbreDoMenuEVoltaAPrincipal()
        principal.MnuAjuda.PerformClick()
        Dim ajuda = Aberta(Of frmAjuda)()
        Assert.False(principal.Visible)
        ajuda.btnPrincipal.PerformClick()
        Assert.False(ajuda.Visible)
        Assert.NotSame(principal, Aberta(Of frmPrincipal)())
    End Sub
End Class
