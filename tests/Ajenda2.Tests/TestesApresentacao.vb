''' <summary>
''' Drives frmApresentacao through the main window's button and checks what it shows and what it
''' writes back to the shared agenda. Janelas clears the agenda first, and this constructor then
''' puts Zé, Ana and Rui in slots 0 to 2, leaving the other slots empty. Abre shows the test's main
''' window, clicks its button and returns the single visible presentation window. Message boxes are
''' answered by a Respostas created just before the clicks that raise them, and its Mensagens lets a
''' test check which warnings appeared.
''' </summary>
Public Class TestesApresentacao
    Inherits Janelas

    Private ReadOnly principal As New frmPrincipal

    Public Sub New()
        ' The names are out of alphabetical order and Costa appears twice, so sorting and surname
        ' search have cases to tell apart.
        Poe(0, "Zé", "Costa", "Alfa")
        Poe(1, "Ana", "Silva", "Beta")
        Poe(2, "Rui", "Costa", "Gama")
    End Sub

    Private Function Abre() As frmApresentacao
        principal.Show()
        principal.btnApresentacao.PerformClick()
        Return Aberta(Of frmApresentacao)()
    End Function

    <Fact>
    Public Sub BotaoApresentacao_MostraOContatoAtual()
        ' Set before Abre, because the window reads the shared Index when it opens.
        Index = 1
        Dim apresentacao = Abre()
        Assert.False(principal.Visible)
        Assert.Equal("Ana", apresentacao.txtnome.Text)
        Assert.Equal("Silva", apresentacao.txtApelido.Text)
        Assert.True(apresentacao.RadFeminino.Checked)
        Assert.Equal("1", apresentacao.TxtIndex.Text)
    End Sub

    <Fact>
    Public Sub Navegacao_PercorreOsContatosEAvisaNasPontas()
        Dim apresentacao = Abre()
        Using respostas As New Respostas(DialogResult.OK)
            ' At slot 0 this only warns, so the following Seguinte lands on slot 1, Ana.
            apresentacao.btnAnterior.PerformClick()
            apresentacao.btnSeguinte.PerformClick()
            Assert.Equal("Ana", apresentacao.txtnome.Text)
            apresentacao.btnUltimoregisto.PerformClick()
            Assert.Equal("14", apresentacao.TxtIndex.Text)
            ' At slot 14 Seguinte warns and stays put, so Anterior brings Index to 13.
            apresentacao.btnSeguinte.PerformClick()
            apresentacao.btnAnterior.PerformClick()
            Assert.Equal(13, Index)
            apresentacao.btnPrimeiroRegisto.PerformClick()
            Assert.Equal("Zé", apresentacao.txtnome.Text)
            Assert.Equal({"Chegou ao seu primeiro contacto da sua agenda!", "Chegou ao seu ultimo contacto da sua agenda!"}, respostas.Mensagens)
        End Using
    End Sub

    <Fact>
    Public Sub Pesquisa_PorNomeApelidoEEmpresaMostraOUltimoEncontrado()
        ' Eva sits in the last slot with empty slots before it, so the search must reach the end
        ' of the array.
        Poe(14, "Eva")
        Dim apresentacao = Abre()
        apresentacao.TxtDados.Text = "Ana"
        apresentacao.btnNome.PerformClick()
        Assert.Equal("1", apresentacao.TxtIndex.Text)
        Assert.Equal(1, Index)
        apresentacao.TxtDados.Text = "Eva"
        apresentacao.btnNome.PerformClick()
        Assert.Equal("14", apresentacao.TxtIndex.Text)
        ' Costa is in slot 0 (Zé) and slot 2 (Rui); the later match wins.
        apresentacao.TxtDados.Text = "Costa"
        apresentacao.BtnApelido.PerformClick()
        Assert.Equal("Rui", apresentacao.txtnome.Text)
        apresentacao.TxtDados.Text = "Alfa"
        apresentacao.BtnEmpresa.PerformClick()
        Assert.Equal("Zé", apresentacao.txtnome.Text)
    End Sub

    <Fact>
    Public Sub Listar_PorCadaCampoOuAvisaSemCampo()
        Dim apresentacao = Abre()
        Using respostas As New Respostas(DialogResult.OK)
            apresentacao.BtnListar.PerformClick()
            Assert.Equal({"Não escolheu nenhum campo para listar!"}, respostas.Mensagens)
        End Using
        apresentacao.rdNome.Checked = True
        apresentacao.BtnListar.PerformClick()
        ' Each item ends with a space, and the twelve empty slots add nothing.
        Assert.Equal({"Zé ", "Ana ", "Rui "}, apresentacao.lstListar.Items.Cast(Of String))
        ' Listing leaves Index at 0, so Seguinte moves to Ana.
        apresentacao.btnSeguinte.PerformClick()
        Assert.Equal("Ana", apresentacao.txtnome.Text)
        apresentacao.rdApelido.Checked = True
        apresentacao.BtnListar.PerformClick()
        Assert.Equal({"Costa ", "Silva ", "Costa "}, apresentacao.lstListar.Items.Cast(Of String))
        apresentacao.rdEmpresa.Checked = True
        apresentacao.BtnListar.PerformClick()
        Assert.Equal({"Alfa ", "Beta ", "Gama "}, apresentacao.lstListar.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub Ordenar_PoeOsContatosPorNome()
        Abre().btnordenar.PerformClick()
        ' The empty fourth slot stays Nothing, so filled contacts come first after sorting.
        Assert.Equal({"Ana", "Rui", "Zé", Nothing}, ArrayAgenda.Take(4).Select(Function(c) c.Nome))
        ' Surnames and companies follow their names, so whole contacts are reordered.
        Assert.Equal({"Silva", "Costa", "Costa"}, ArrayAgenda.Take(3).Select(Function(c) c.Apelido))
        Assert.Equal({"Beta", "Gama", "Alfa"}, ArrayAgenda.Take(3).Select(Function(c) c.Empresa))
    End Sub

    <Fact>
    Public Sub ProcGravar_GuardaNoContatoEncontradoSoComOsCamposObrigatorios()
        ' Written as long-date text so the value saved back can be compared exactly.
        ArrayAgenda(1).datadeNascimento = New Date(1990, 3, 4).ToLongDateString()
        Dim apresentacao = Abre()
        apresentacao.TxtDados.Text = "Ana"
        ' The search makes Ana's slot current before her fields are edited.
        apresentacao.btnNome.PerformClick()
        apresentacao.txtnome.Text = "Maria"
        apresentacao.radMasculino.Checked = True
        Using respostas As New Respostas(DialogResult.OK)
            apresentacao.ProcGravar(1)
            Assert.Equal({"Registo Nº 1 foi salvo ou alterado. Por favor Siga para outro indice"}, respostas.Mensagens)
            apresentacao.txtnome.Text = "Outra"
            apresentacao.TxtCelular.Text = ""
            ' With the mobile empty nothing is saved and no box appears, so Nome stays Maria.
            apresentacao.ProcGravar(1)
            Assert.Single(respostas.Mensagens)
        End Using
        Assert.Equal("Maria", ArrayAgenda(1).Nome)
        Assert.Equal("Masculino", ArrayAgenda(1).Sexo)
        ' Unchanged from Poe(1), as the mobile field was not edited before the first save.
        Assert.Equal("911", ArrayAgenda(1).Celular)
        Assert.Equal(New Date(1990, 3, 4).ToLongDateString(), ArrayAgenda(1).datadeNascimento)
        ' The save goes to the given slot, so nothing reaches the last one.
        Assert.Null(ArrayAgenda(14).Nome)
    End Sub

    <Fact>
    Public Sub PrincipalAjudaESobre_AbremASuaJanela()
        Dim apresentacao = Abre()
        ' A new main window opens instead of the hidden one.
        apresentacao.btnPrincipal.PerformClick()
        Assert.False(apresentacao.Visible)
        Assert.NotSame(principal, Aberta(Of frmPrincipal)())
        apresentacao.Show()
        apresentacao.mnuPrincipal.PerformClick()
        ' The menu opens yet another main window, while the test's own stays hidden.
        Assert.Equal(2, Application.OpenForms.OfType(Of frmPrincipal).Count(Function(janela) janela.Visible))
        ' Each menu item hides the presentation window, so it is shown again first.
        apresentacao.Show()
        apresentacao.mnuAjuda.PerformClick()
        Assert.NotNull(Aberta(Of frmAjuda)())
        apresentacao.Show()
        apresentacao.MnuAcercade.PerformClick()
        Assert.NotNull(Aberta(Of frmSobre)())
        Assert.False(apresentacao.Visible)
    End Sub
End Class
