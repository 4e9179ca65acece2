Option Strict Off
Option Explicit On
Public Class frmManutencao
    ''' <summary>
    ''' Window that opened this one; btnPrincipal_Click shows it again, so it has to be set before
    ''' that button is pressed.
    ''' </summary>
    Public forminicial As frmPrincipal

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Copies entry Index into the fields, as frmApresentacao.procAfixa does.
    ''' </summary>
    Public Sub procAfixa(ByVal Index As Integer)
        ' An Index outside 0 to 14 throws inside the Try and is caught silently, so the fields
        ' already filled keep the new values and the rest keep the previous contact's.
        Try
            txtnome.Text = ArrayAgenda(Index).Nome
            txtApelido.Text = ArrayAgenda(Index).Apelido
            txtEmail.Text = ArrayAgenda(Index).Email
            txtTelefone.Text = ArrayAgenda(Index).Telefone
            TxtCelular.Text = ArrayAgenda(Index).Celular
            txtEmpresa.Text = ArrayAgenda(Index).Empresa
            ' The date is kept as the text DateTimePicker1.Text gave in btnGravar_Click, so
            ' storing and showing use the same format.
            DateTimePicker1.Text = ArrayAgenda(Index).datadeNascimento
            DateTimePicker1.Invalidate()
            ' Any other value, including Nothing in an empty slot, selects Masculino.
            If ArrayAgenda(Index).Sexo = "Feminino" Then
                RadFeminino.Checked = True
            Else
                radMasculino.Checked = True
            End If
            ' btnGravar_Click quotes this number in its message, so it must follow the slot shown.
            TxtIndex.Text = Index
        Catch
        End Try
    End Sub

    Private Sub frmManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index here is the module's shared slot, so the window opens on whichever contact the
        ' main window left current.
        procAfixa(Index)
    End Sub

    Private Sub btnSeguinte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeguinte.Click
        ' Slot 14 is the last in ArrayAgenda, so going further would leave the array.
        If Index = 14 Then
            MsgBox("Chegou ao seu ultimo contacto da sua agenda!", MsgBoxStyle.Exclamation, "Aviso!!!")
        Else
            ' The shared Index changes too, so the other windows see the new position.
            Index += 1
            procAfixa(Index)
        End If
    End Sub

    Private Sub btnAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnterior.Click
        If Index = 0 Then
            MsgBox("Chegou ao seu primeiro contacto da sua agenda!", MsgBoxStyle.Exclamation, "AVISO!!!")
        Else
            Index -= 1
            procAfixa(Index)
        End If
    End Sub

    Private Sub btnGravar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGravar.Click
        Try
            ' Same rule as frmApresentacao.ProcGravar: name, surname, phone and mobile must be filled.
            If (txtnome.Text <> "") And (txtApelido.Text <> "") And (txtTelefone.Text <> "") And (TxtCelular.Text <> "") Then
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
                ' For example, with slot 0 shown this reads "Registo Nº 0 foi salvo ou
                ' alterado...".
                MsgBox("Registo Nº " + TxtIndex.Text + " foi salvo ou alterado. Por favor Siga para outro indice")
            End If
        Catch
            MsgBox("Exitem campos a serem preenchidos!", MsgBoxStyle.Information, "Alerta")
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim intI As Integer

        ' The contacts after the one shown move up one slot, so that those kept stay contiguous
        ' from slot 0, as frmPrincipal's Gravar needs.
        For intI = Index To 13
            ' Contacto is a structure, so each assignment copies the whole record; with Index 1,
            ' slot 2 goes to 1, 3 to 2 and so on up to 14 into 13, and with Index 14 the loop does
            ' not run.
            ArrayAgenda(intI) = ArrayAgenda(intI + 1)
        Next
        ' A new Contacto has every field Nothing, so the freed last slot reads as empty.
        ArrayAgenda(14) = New Contacto
        ' Shows the contact that moved up into the current slot.
        procAfixa(Index)
    End Sub

    Private Sub btnPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrincipal.Click
        ' The main window was only hidden when this one opened.
        forminicial.Show()
        ' Hiding, not closing, keeps this form and its fields for the next time it is shown.
        Me.Hide()
    End Sub
End Class
