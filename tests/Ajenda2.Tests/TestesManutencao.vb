''' <summary>
''' Opens frmManutencao through the main window's button and checks loading, saving, deleting,
''' navigation and the way back on the shared agenda. Janelas gives each test an empty agenda with
''' Index 0, and Poe fills only the slots a test needs. Abre shows the test's own frmPrincipal,
''' clicks its maintenance button and returns the single visible maintenance window, which keeps a
''' reference back to that main window.
''' </summary>
Public Class TestesManutencao
    Inherits Janelas

    Private ReadOnly principal As New frmPrincipal

    Private Function Abre() As frmManutencao
        principal.Show()
        principal.btnManutencao.PerformClick()
        Return Aberta(Of frmManutencao)()
    End Function

    <Fact>
    Public Sub BotaoManutencao_AbreAJanelaNoContatoAtual()
        Poe(0, "Ana")
        Poe(1, "Rui")
        ArrayAgenda(1).datadeNascimento = New Date(1990, 3, 4).ToLongDateString()
        Index = 1
        Dim manutencao = Abre()
        ' The long-date text stored in the slot is parsed back into the picker.
        Assert.Equal(New Date(1990, 3, 4), manutencao.DateTimePicker1.Value.Date)
        ' The button hands the main window over as forminicial before showing the new window.
        Assert.Same(principal, manutencao.forminicial)
        Assert.False(principal.Visible)
        Assert.Equal("Rui", manutencao.txtnome.Text)
        Assert.Equal("1", manutencao.TxtIndex.Text)
    End Sub

    <Fact>
    Public Sub Gravar_GuardaUmContatoNovoEPedeOsCamposObrigatorios()
        Dim manutencao = Abre()
        manutencao.txtnome.Text = "Ana"
        manutencao.txtApelido.Text = "Silva"
        manutencao.txtTelefone.Text = "211"
        manutencao.TxtCelular.Text = "911"
        manutencao.txtEmpresa.Text = "Alfa"
        manutencao.RadFeminino.Checked = True
        Using respostas As New Respostas(DialogResult.OK)
            ' Index is still 0, so the contact lands in slot 0 and the message carries that
            ' number.
            manutencao.btnGravar.PerformClick()
            Assert.Equal({"Registo Nº 0 foi salvo ou alterado. Por favor Siga para outro indice"}, respostas.Mensagens)
            manutencao.txtnome.Text = "Outra"
            manutencao.txtTelefone.Text = ""
            manutencao.btnGravar.PerformClick()
            ' With the phone empty nothing is saved and no second box appears.
            Assert.Single(respostas.Mensagens)
        End Using
        Assert.Equal("Ana", ArrayAgenda(0).Nome)
        Assert.Equal("911", ArrayAgenda(0).Celular)
        Assert.Equal("Alfa", ArrayAgenda(0).Empresa)
        Assert.Equal("Feminino", ArrayAgenda(0).Sexo)
    End Sub

    <Fact>
    Public Sub Eliminar_SobeOsContatosSeguintes()
        Poe(0, "Ana")
        Poe(1, "Rui")
        Poe(2, "Zé", "Costa")
        Index = 1
        Dim manutencao = Abre()
        manutencao.btnEliminar.PerformClick()
        ' Deleting slot 1 moves Zé into it and leaves slot 2 empty.
        Assert.Equal({"Ana", "Zé", Nothing}, ArrayAgenda.Take(3).Select(Function(c) c.Nome))
        Assert.Equal("Costa", ArrayAgenda(1).Apelido)
        Assert.Equal("Zé", manutencao.txtnome.Text)
    End Sub

    <Fact>
    Public Sub AnteriorESeguinte_AvisamNasPontas()
        Poe(1, "Rui")
        Dim manutencao = Abre()
        Using respostas As New Respostas(DialogResult.OK)
            manutencao.btnAnterior.PerformClick()
            manutencao.btnSeguinte.PerformClick()
            Assert.Equal("Rui", manutencao.txtnome.Text)
            ' Setting the shared Index directly reaches the end without thirteen clicks, and
            ' Seguinte reads it.
            Index = 14
            manutencao.btnSeguinte.PerformClick()
            Assert.Equal({"Chegou ao seu primeiro contacto da sua agenda!", "Chegou ao seu ultimo contacto da sua agenda!"}, respostas.Mensagens)
        End Using
        Assert.Equal(14, Index)
    End Sub

    <Fact>
    Public Sub Principal_MostraAJanelaPrincipalDeNovo()
        Dim manutencao = Abre()
        manutencao.btnPrincipal.PerformClick()
        ' The same instance comes back, unlike the about and help windows, which open new ones.
        Assert.True(principal.Visible)
        Assert.False(manutencao.Visible)
    End Sub
End Class
