' A contact agenda form that shows one entry at a time from the shared ArrayAgenda slots 0 to 14.
' Every route to an entry (stepping, jumping, searching, loading) sets the shared Index and then
' calls procAfixa, which fills the controls and writes the slot number into TxtIndex. Searches
' read TxtIndex back to restore Index. ProcGravar copies the controls back into a slot, Btnordenar
' bubble-sorts the slots by name, and BtnListar fills a list box with one chosen field. The menu
' buttons open other forms and hide this one.
Option Strict Off
Option Explicit On
Public Class frmApresentacao
    Public forminicial As frmPrincipal

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Each click that opens another form puts a new instance here, replacing any earlier
    ''' reference.
    ''' </summary>
    Private novoform4 As frmAjuda
    Private novoform1 As frmPrincipal
    Private novoform5 As frmSobre

    ''' <summary>
    ''' Copies every field of slot Index into its control. Any exception, such as an Index outside
    ''' the array, stops the fill quietly, so the controls can be left partly updated.
    ''' </summary>
    Public Sub procAfixa(ByVal Index As Integer)
        Try
            txtnome.Text = ArrayAgenda(Index).Nome
            txtApelido.Text = ArrayAgenda(Index).Apelido
            txtEmail.Text = ArrayAgenda(Index).Email
            txtTelefone.Text = ArrayAgenda(Index).Telefone
            TxtCelular.Text = ArrayAgenda(Index).Celular
            txtEmpresa.Text = ArrayAgenda(Index).Empresa
            ' An entry with no stored date shows today. Mono does not repaint the picker for an
            ' empty date by itself.
            DateTimePicker1.Text = ArrayAgenda(Index).datadeNascimento
            DateTimePicker1.Invalidate()
            ' Only the exact text "Feminino" selects the female button; any other value, including
            ' an empty one, selects male.
            If ArrayAgenda(Index).Sexo = "Feminino" Then
                RadFeminino.Checked = True
            Else
                radMasculino.Checked = True
            End If
            ' This text is the record of which slot is on screen; the searches and the save
            ' message read it back.
            TxtIndex.Text = Index
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The form is hidden, not closed, so it stays in memory behind the new frmPrincipal.
    ''' </summary>
    Private Sub btnPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrincipal.Click
        novoform1 = New frmPrincipal
        novoform1.Show()
        Me.Hide()
    End Sub

    Private Sub btnSeguinte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeguinte.Click

        ' 14 is the last slot, so forward stepping stops there instead of running past the end of
        ' the array.
        If Index = 14 Then
            MsgBox("Chegou ao seu ultimo contacto da sua agenda!", MsgBoxStyle.Exclamation, "Aviso!!!")
        Else
            Index += 1
            procAfixa(Index)
        End If
    End Sub

    Private Sub btnAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnterior.Click
        ' 0 is the first slot.
        If Index = 0 Then
            MsgBox("Chegou ao seu primeiro contacto da sua agenda!", MsgBoxStyle.Exclamation, "AVISO!!!")
        Else
            Index -= 1
            procAfixa(Index)
        End If
    End Sub

    ''' <summary>
    ''' Opens on whatever slot the shared Index already holds, so returning to this form resumes at
    ''' the last entry set.
    ''' </summary>
    Private Sub frmApresentacao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        procAfixa(Index)
    End Sub

    Private Sub btnUltimoregisto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUltimoregisto.Click
        ' Jumps straight to slot 14 even when it is empty, unlike the listing, which skips empty
        ' entries.
        Index = 14
        procAfixa(Index)
    End Sub

    Private Sub btnPrimeiroRegisto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrimeiroRegisto.Click
        Index = 0
        procAfixa(Index)
    End Sub

    Private Sub mnuPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrincipal.Click
        novoform1 = New frmPrincipal
        novoform1.Show()
        Me.Hide()
    End Sub

    Private Sub BtnProcurarApelido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnApelido.Click

        ' Index is shared with navigation and saving, so a search moves the current entry. Each
        ' match is shown in turn and the last one stays on screen, and Index is left on the entry
        ' shown.
        Index = 0
        While (Index <= 14)
            If (ArrayAgenda(Index).Apelido = TxtDados.Text) Then
                procAfixa(Index)
            End If
            Index += 1
        End While
        ' The loop leaves Index at 15. Val turns the text back into a number: the last match
        ' shown, or the prior slot if nothing matched, since procAfixa then never rewrote
        ' TxtIndex.
        Index = Val(TxtIndex.Text)
    End Sub

    ''' <summary>
    ''' Same scan as the surname search, but a slot matches only when its whole Empresa equals the
    ''' search text.
    ''' </summary>
    Private Sub BtnProcurarEmpresa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEmpresa.Click
        Index = 0
        While (Index <= 14)
            If (ArrayAgenda(Index).Empresa = TxtDados.Text) Then
                procAfixa(Index)
            End If
            Index += 1
        End While
        Index = Val(TxtIndex.Text)
    End Sub


    ''' <summary>
    ''' Same scan again, on Nome.
    ''' </summary>
    Private Sub btnProcurarNome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNome.Click
        Index = 0
        While (Index <= 14)
            If (ArrayAgenda(Index).Nome = TxtDados.Text) Then
                procAfixa(Index)
            End If
            Index += 1
        End While
        Index = Val(TxtIndex.Text)
    End Sub

    Private Sub mnuAjuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAjuda.Click
        novoform4 = New frmAjuda
        novoform4.Show()
        Me.Hide()
    End Sub

    Private Sub MnuAcercade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuAcercade.Click
        novoform5 = New frmSobre
        novoform5.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Bubble sort by Nome that swaps entries field by field rather than as whole records.
    ''' </summary>
    Private Sub Btnordenar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnordenar.Click
        Dim intI As Integer, intJ As Integer
        Dim strEmail As String, strSexo As String, strTelefone As String
        Dim strNome As String, strApelido As String, strEmpresa As String
        Dim strCelular As String

        If (ArrayAgenda(intI + 1).Nome = "") Then
            intI = ArrayAgenda(intI).Index
        End If

        intI = 0
        ' Each outer pass shortens the range by one, because the previous pass has already carried
        ' the largest name to slot intJ.
        For intJ = 14 To 0 Step -1
            For intI = 1 To intJ
                ' A slot with an empty name is never moved. "" compares lower than any name, so a
                ' filled entry never moves past an empty slot either, and entries separated by an
                ' empty slot are sorted only within their own runs.
                If (ArrayAgenda(intI).Nome <> "") Then
                    ' Example: "Rui" in slot 0 and "Ana" in slot 1 gives "Rui" > "Ana", so the two
                    ' swap and slot 0 becomes "Ana".
                    If (ArrayAgenda(intI - 1).Nome > ArrayAgenda(intI).Nome) Then
                        strNome = ArrayAgenda(intI - 1).Nome
                        ArrayAgenda(intI - 1).Nome = ArrayAgenda(intI).Nome

                        ArrayAgenda(intI).Nome = strNome

                        strApelido = ArrayAgenda(intI - 1).Apelido
                        ArrayAgenda(intI - 1).Apelido = ArrayAgenda(intI).Apelido
                        ArrayAgenda(intI).Apelido = strApelido

                        strEmpresa = ArrayAgenda(intI - 1).Empresa
                        ArrayAgenda(intI - 1).Empresa = ArrayAgenda(intI).Empresa
                        ArrayAgenda(intI).Empresa = strEmpresa

                        strEmail = ArrayAgenda(intI - 1).Email
                        ArrayAgenda(intI - 1).Email = ArrayAgenda(intI).Email
                        ArrayAgenda(intI).Email = strEmail

                        strTelefone = ArrayAgenda(intI - 1).Telefone
                        ArrayAgenda(intI - 1).Telefone = ArrayAgenda(intI).Telefone
                        ArrayAgenda(intI).Telefone = strTelefone

                        strCelular = ArrayAgenda(intI - 1).Celular
                        ArrayAgenda(intI - 1).Celular = ArrayAgenda(intI).Celular
                        ArrayAgenda(intI).Celular = strCelular

                        strSexo = ArrayAgenda(intI - 1).Sexo
                        ArrayAgenda(intI - 1).Sexo = ArrayAgenda(intI).Sexo
                        ArrayAgenda(intI).Sexo = strSexo
                    End If
                End If
            Next
        Next
        ' The last outer pass, with intJ 0, sets intI to 1 and runs no inner loop, so slot 1 is
        ' shown while the shared Index stays unchanged.
        procAfixa(intI)
    End Sub

    ''' <summary>
    ''' Writes the controls into slot Index, which the caller supplies.
    ''' </summary>
    Public Sub ProcGravar(ByVal Index As Integer)
        Try
            ' Name, surname, phone and mobile must all be filled. If any is blank, nothing is
            ' written and no message appears.
            If (txtnome.Text <> "") And (txtApelido.Text <> "") And (txtTelefone.Text <> "") And (TxtCelular.Text <> "") Then
                ' Saves into the slot given, as procAfixa shows the slot given.
                ArrayAgenda(Index).Nome = txtnome.Text
                ArrayAgenda(Index).Apelido = txtApelido.Text
                ArrayAgenda(Index).Telefone = txtTelefone.Text
                ArrayAgenda(Index).Celular = TxtCelular.Text
                ArrayAgenda(Index).datadeNascimento = DateTimePicker1.Text
                ArrayAgenda(Index).Email = txtEmail.Text
                ArrayAgenda(Index).Empresa = txtEmpresa.Text
                If RadFeminino.Checked = True Then
                    ArrayAgenda(Index).Sexo = "Feminino"
                Else
                    ArrayAgenda(Index).Sexo = "Masculino"
                End If
                ' The number shown comes from TxtIndex, the slot on screen, not from the Index
                ' parameter.
                MsgBox("Registo Nº " + TxtIndex.Text + " foi salvo ou alterado. Por favor Siga para outro indice")
            End If
        Catch
            ' Reached only when an exception is thrown during the write.
            MsgBox("Exitem campos a serem preenchidos!", MsgBoxStyle.Information, "Alerta")
        End Try


    End Sub

    Private Sub BtnListar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnListar.Click

        lstListar.Items.Clear()
        ' A local Index, so that listing leaves the shared one on the entry shown.
        Dim Index As Integer
        If rdNome.Checked = True Then
            For Index = 0 To 14
                If ArrayAgenda(Index).Nome <> "" Then
                    ' Empty fields are skipped, so list positions need not match slot numbers.
                    ' Each item gets a trailing space.
                    lstListar.Items.Add(ArrayAgenda(Index).Nome & " ")
                End If
            Next
        ElseIf rdApelido.Checked = True Then

            For Index = 0 To 14
                If ArrayAgenda(Index).Apelido <> "" Then
                    lstListar.Items.Add(ArrayAgenda(Index).Apelido & " ")
                End If
            Next
        ElseIf rdEmpresa.Checked = True Then
            For Index = 0 To 14
                If ArrayAgenda(Index).Empresa <> "" Then
                    lstListar.Items.Add(ArrayAgenda(Index).Empresa & " ")
                End If
            Next
        ElseIf rdNome.Checked = False And rdApelido.Checked = False And rdEmpresa.Checked = False Then

            MsgBox("Não escolheu nenhum campo para listar!")

        End If
    End Sub
End Class
