''' <summary>
''' Checks the main window's startup role, the reading and writing of the agenda file through file
''' dialogs, and the exit prompt. The constructor shows a fresh frmPrincipal after Janelas has
''' cleared the agenda. Respostas types a file name into each file dialog or cancels it when none is
''' given, and answers the message boxes. The files written and read here hold seven lines per
''' contact: name, surname, email, phone, mobile, company and sex.
''' </summary>
Public Class TestesPrincipal
    Inherits Janelas

    Private Class Inicio
        Inherits Ajenda__2_.My.MyApplication

        Public Function JanelaPrincipal() As Form
            ' OnCreateMainForm is protected in the application base, so this subclass exposes it
            ' to read MainForm without running the application.
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    Private ReadOnly principal As New frmPrincipal

    Public Sub New()
        principal.Show()
    End Sub

    <Fact>
    Public Sub Inicio_FazDeFrmPrincipalAJanelaPrincipal()
        Assert.IsType(Of frmPrincipal)(New Inicio().JanelaPrincipal())
    End Sub

    <Fact>
    Public Sub Ler_LeOsContatosDoArquivo()
        Dim arquivo = Path.GetTempFileName()
        ' Fourteen lines, so two contacts.
        File.WriteAllLines(arquivo, {"Ana", "Silva", "ana@mail.pt", "211", "911", "Alfa", "Feminino",
                                     "Rui", "Costa", "rui@mail.pt", "212", "912", "Beta", "Masculino"})
        Using respostas As New Respostas(DialogResult.OK, arquivo)
            principal.btnabriragenda.PerformClick()
            Assert.Equal({"Foram encontrados 2 contatos do arquivo"}, respostas.Mensagens)
        End Using
        Assert.Equal("Ana", ArrayAgenda(0).Nome)
        Assert.Equal("Alfa", ArrayAgenda(0).Empresa)
        Assert.Equal("Costa", ArrayAgenda(1).Apelido)
        Assert.Equal("Masculino", ArrayAgenda(1).Sexo)
        ' Index ends equal to the number of contacts read.
        Assert.Equal(2, Index)
    End Sub

    <Fact>
    Public Sub Ler_CanceladoNaoLeNada()
        ' No file name is given, so the dialog is cancelled.
        Using respostas As New Respostas(DialogResult.OK)
            principal.MnuLer.PerformClick()
            Assert.Equal({"Leitura Cancelada"}, respostas.Mensagens)
        End Using
        Assert.Null(ArrayAgenda(0).Nome)
    End Sub

    <Fact>
    Public Sub Gravar_EscreveOsContatosNaMesmaOrdem()
        Poe(0, "Ana")
        Poe(1, "Rui", "Costa", "Beta")
        ' A new name in the temp folder, so no file exists before writing.
        Dim arquivo = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        Using respostas As New Respostas(DialogResult.OK, arquivo)
            principal.MnuGravar.PerformClick()
            Assert.Equal({"Foram registrados 2 contatos ao arquivo"}, respostas.Mensagens)
        End Using
        ' Poe's values for slots 0 and 1, with phones 210 and 211 and the email keeping the name's
        ' capital.
        Assert.Equal({"Ana", "Silva", "Ana@mail.pt", "210", "910", "Empresa", "Feminino",
                      "Rui", "Costa", "Rui@mail.pt", "211", "911", "Beta", "Feminino"}, File.ReadAllLines(arquivo))
    End Sub

    <Fact>
    Public Sub Gravar_CanceladoNaoEscreveArquivo()
        Poe(0, "Ana")
        Using respostas As New Respostas(DialogResult.OK)
            ' The context-menu item opens exactly one dialog, which is cancelled.
            principal.CtmnuGravar.PerformClick()
            Assert.Equal({"Gravação Cancelada"}, respostas.Mensagens)
            Assert.Equal(1, respostas.Dialogos)
        End Using
    End Sub

    <Fact>
    Public Sub Sair_RespondidoNaoDeixaOProgramaAberto()
        ' Answering No to the exit box leaves the window visible and fully opaque.
        Using respostas As New Respostas(DialogResult.No)
            principal.mnuSair.PerformClick()
            Assert.Single(respostas.Mensagens)
            Assert.Equal(0, respostas.Dialogos)
        End Using
        Assert.True(principal.Visible)
        Assert.Equal(1.0, principal.Opacity)
    End Sub
End Class
