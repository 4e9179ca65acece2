' Main menu form of a contact agenda. Its buttons and menus open the maintenance, presentation,
' help and about forms, hiding itself each time. It also loads and saves contacts between text
' files and the shared ArrayAgenda array. Ler and Gravar both move Index over ArrayAgenda and use
' the same seven-line record layout, so a file written by Gravar reads back field for field.
' Salvar picks the target file and calls Gravar, and the exit menu saves through Salvar before
' fading the window out and ending the process.
Imports System.IO

Public Class frmPrincipal
    ''' <summary>
    ''' These fields hold the most recently opened child form of each kind, and every click creates
    ''' a new instance.
    ''' </summary>
    Dim novoform2 As frmManutencao
    Dim novoform3 As frmApresentacao
    Dim novoform4 As frmAjuda
    Dim novoform5 As frmSobre

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub btnApresentacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApresentacao.Click
        novoform3 = New frmApresentacao()

        novoform3.Show()
        Me.Hide()
    End Sub

    Private Sub btnManutencao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManutencao.Click
        novoform2 = New frmManutencao()
        ' Passing this form through forminicial gives the maintenance form a reference to it.
        ' Hiding instead of closing keeps this instance alive while the child is shown.
        novoform2.forminicial = Me
        novoform2.Show()
        Me.Hide()
    End Sub

    Private Sub Ler()
        Dim resultado As DialogResult
        Dim leitura As StreamReader = Nothing
        Dim cont As Integer = 0

        ' A cancelled dialog leaves leitura as Nothing, which the next If turns into the cancel
        ' message.
        resultado = DlgLer.ShowDialog
        If resultado <> Windows.Forms.DialogResult.Cancel Then
            leitura = New StreamReader(DlgLer.FileName)
        End If

        If leitura Is Nothing Then
            MsgBox("Leitura Cancelada")
        Else
            Try
                ' Each pass reads seven lines, one per field in the fixed order, and stores them
                ' at the current Index. Index is not reset here, so loaded contacts are appended
                ' after whatever slot Index already points to. For a 14-line file, two passes run
                ' and cont ends at 2.
                While leitura.Peek <> -1
                    ArrayAgenda(Index).Nome = leitura.ReadLine()
                    ArrayAgenda(Index).Apelido = leitura.ReadLine()
                    ArrayAgenda(Index).Email = leitura.ReadLine()
                    ArrayAgenda(Index).Telefone = leitura.ReadLine()
                    ArrayAgenda(Index).Celular = leitura.ReadLine()
                    ArrayAgenda(Index).Empresa = leitura.ReadLine()
                    ArrayAgenda(Index).Sexo = leitura.ReadLine()
                    Index += 1
                    cont += 1
                End While
            Catch
                ' An exception stops the loop. The Finally still closes the reader and reports
                ' cont, which counts only the records completed before the failure.
                MsgBox("Erro na leitura do arquivo!")
            Finally
                leitura.Close()
                MsgBox("Foram encontrados " & cont & " contatos do arquivo", MsgBoxStyle.Information, "Leitura do arquivo")
            End Try
        End If
    End Sub

    Private Sub Gravar(ByVal arquivo As String)
        Dim gravacao As New StreamWriter(arquivo)
        ' Writing starts from slot 0 and stops at the first entry whose Nome is empty. Afterwards
        ' Index points at that first empty slot.
        Index = 0
        ' cont starts at 0 by default and counts the records written. For example, three named
        ' slots give three records of seven lines each.
        Dim cont As Integer
        Try
            While ArrayAgenda(Index).Nome <> ""
                gravacao.WriteLine(ArrayAgenda(Index).Nome)
                gravacao.WriteLine(ArrayAgenda(Index).Apelido)
                gravacao.WriteLine(ArrayAgenda(Index).Email)
                gravacao.WriteLine(ArrayAgenda(Index).Telefone)
                gravacao.WriteLine(ArrayAgenda(Index).Celular)
                gravacao.WriteLine(ArrayAgenda(Index).Empresa)
                gravacao.WriteLine(ArrayAgenda(Index).Sexo)
                Index += 1
                cont += 1
            End While
        Catch
            MsgBox("Erro na escrita do arquivo!")
        Finally
            gravacao.Close()
            MsgBox("Foram registrados " & cont & " contatos ao arquivo", MsgBoxStyle.Information, "Registo em arquivo")
        End Try
    End Sub

    Private Sub Salvar()
        Dim arquivo As String
        Dim result As DialogResult

        result = DlgSalvar.ShowDialog()
        If result = DialogResult.Cancel Then
            MsgBox("Gravação Cancelada")
        End If

        ' Gravar runs only when the dialog was not cancelled and the dialog's CheckFileExists
        ' setting is False.
        If result <> DialogResult.Cancel Then
            If Not DlgSalvar.CheckFileExists Then
                arquivo = DlgSalvar.FileName
                Gravar(arquivo)
            End If
        End If
    End Sub


    'Menus
    Private Sub MnuLer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuLer.Click
        Ler()
    End Sub

    Private Sub mnuSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSair.Click

        If (MsgBox("Tem  certeza que deseja fechar a aplicação ?", MsgBoxStyle.YesNo, "Sair Do Programa!!!")) = MsgBoxResult.Yes Then
            ' Saving happens before the fade. Cancelling the save dialog only shows the cancel
            ' message, and the exit still goes ahead.
            Salvar()

            ' Opacity drops by 0.025 every 50 ms, which is about forty steps or roughly two
            ' seconds. DoEvents and Refresh let each step paint before the next sleep.
            Dim opacidade As Double = 1
            Do
                Threading.Thread.Sleep(50)
                System.Windows.Forms.Application.DoEvents()
                Me.Opacity = opacidade
                Me.Refresh()
                opacidade -= 0.025
            Loop While opacidade >= 0.025
            ' Environment.Exit ends the whole process immediately rather than only closing this
            ' form.
            Environment.Exit(0)
        End If
    End Sub

    Private Sub MnuManutencao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuManutencao.Click
        novoform2 = New frmManutencao()
        novoform2.forminicial = Me
        novoform2.Show()
        Me.Hide()
    End Sub

    Private Sub MnuGravar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuGravar.Click
        Salvar()
    End Sub


    'Menu contexto
    Private Sub Ctmnusair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ctmnusair.Click

        If (MsgBox("Tem a certeza que deseja fechar o programa?", MsgBoxStyle.YesNo, "Sair Da Aplicação !!!")) = MsgBoxResult.Yes Then
            ' This is the same fade as the main exit menu but in steps of 0.1, so about ten steps
            ' or half a second. It does not save first.
            Dim opacidade As Double = 1

            Do
                Threading.Thread.Sleep(50)
                System.Windows.Forms.Application.DoEvents()
                Me.Opacity = opacidade
                Me.Refresh()
                opacidade -= 0.1
            Loop While opacidade >= 0.1
            Environment.Exit(0)
        End If

    End Sub

    Private Sub CtmnuManutencao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtmnuManutencao.Click

        novoform2 = New frmManutencao()

        novoform2.forminicial = Me
        novoform2.Show()
        Me.Hide()
    End Sub

    Private Sub CtmnuApresentacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtmnuApresentacao.Click
        novoform3 = New frmApresentacao()

        ' The presentation form receives this form through forminicial, in the same way as the
        ' maintenance form.
        novoform3.forminicial = Me
        novoform3.Show()
        Me.Hide()
    End Sub


    Private Sub MnuApresentaccao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuApresentaccao.Click
        novoform3 = New frmApresentacao()

        novoform3.forminicial = Me
        novoform3.Show()
        Me.Hide()
    End Sub

    Private Sub CtmnuLer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtmnuLer.Click
        Ler()
    End Sub

    Private Sub CtmnuGravar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtmnuGravar.Click
        Salvar()
    End Sub

    Private Sub MnuAjuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuAjuda.Click
        novoform4 = New frmAjuda()
        novoform4.Show()
        Me.Hide()
    End Sub

    Private Sub MnuAcercaDe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuAcercaDe.Click
        novoform5 = New frmSobre()

        novoform5.Show()
        Me.Hide()
    End Sub

    Private Sub btnabriragenda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnabriragenda.Click
        ' The open-agenda button reuses Ler, the same path as both read menus.
        Ler()
    End Sub


    Private Sub CtmnuAjuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtmnuAjuda.Click
        ' repetido
        novoform4 = New frmAjuda()
        novoform4.Show()
        Me.Hide()
    End Sub

    Private Sub CtmnuAcercaDe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtmnuAcercaDe.Click
        ' repetido
        novoform5 = New frmSobre()

        ' The about form opens the same way as from the main menu, with this form hidden behind
        ' it.
        novoform5.Show()
        Me.Hide()
    End Sub

End Class
