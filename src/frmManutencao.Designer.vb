Option Strict Off
Option Explicit On
Partial Class frmManutencao
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents btnPrincipal As System.Windows.Forms.Button
    Friend WithEvents btnSeguinte As System.Windows.Forms.Button
    Friend WithEvents btnAnterior As System.Windows.Forms.Button
    Friend WithEvents btnGravar As System.Windows.Forms.Button
    Friend WithEvents btnEliminar As System.Windows.Forms.Button
    Friend WithEvents txtnome As System.Windows.Forms.TextBox
    Friend WithEvents txtApelido As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents lblApelido As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents lblTelefone As System.Windows.Forms.Label
    Friend WithEvents txtTelefone As System.Windows.Forms.TextBox
    Friend WithEvents lblEmpresa As System.Windows.Forms.Label
    Friend WithEvents txtEmpresa As System.Windows.Forms.TextBox
    Friend WithEvents lblSexo As System.Windows.Forms.Label
    Friend WithEvents lblDataDeNascimento As System.Windows.Forms.Label
    Friend WithEvents GrpDados As System.Windows.Forms.GroupBox
    Friend WithEvents GrpNavegação As System.Windows.Forms.GroupBox
    Friend WithEvents GrpRegisto As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GrpContactos As System.Windows.Forms.GroupBox
    Friend WithEvents LblTelemovel As System.Windows.Forms.Label
    Friend WithEvents TxtCelular As System.Windows.Forms.TextBox
    Friend WithEvents RadFeminino As System.Windows.Forms.RadioButton
    Friend WithEvents radMasculino As System.Windows.Forms.RadioButton
    Friend WithEvents TxtIndex As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnPrincipal = New System.Windows.Forms.Button
        Me.btnSeguinte = New System.Windows.Forms.Button
        Me.btnAnterior = New System.Windows.Forms.Button
        Me.btnGravar = New System.Windows.Forms.Button
        Me.btnEliminar = New System.Windows.Forms.Button
        Me.txtnome = New System.Windows.Forms.TextBox
        Me.txtApelido = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.lblNome = New System.Windows.Forms.Label
        Me.lblApelido = New System.Windows.Forms.Label
        Me.lblEmail = New System.Windows.Forms.Label
        Me.lblTelefone = New System.Windows.Forms.Label
        Me.lblEmpresa = New System.Windows.Forms.Label
        Me.txtTelefone = New System.Windows.Forms.TextBox
        Me.txtEmpresa = New System.Windows.Forms.TextBox
        Me.lblSexo = New System.Windows.Forms.Label
        Me.lblDataDeNascimento = New System.Windows.Forms.Label
        Me.GrpContactos = New System.Windows.Forms.GroupBox
        Me.TxtIndex = New System.Windows.Forms.TextBox
        Me.GrpDados = New System.Windows.Forms.GroupBox
        Me.LblTelemovel = New System.Windows.Forms.Label
        Me.TxtCelular = New System.Windows.Forms.TextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.RadFeminino = New System.Windows.Forms.RadioButton
        Me.radMasculino = New System.Windows.Forms.RadioButton
        Me.GrpNavegação = New System.Windows.Forms.GroupBox
        Me.GrpRegisto = New System.Windows.Forms.GroupBox
        Me.GrpContactos.SuspendLayout()
        Me.GrpDados.SuspendLayout()
        Me.GrpNavegação.SuspendLayout()
        Me.GrpRegisto.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnPrincipal
        '
        Me.btnPrincipal.Location = New System.Drawing.Point(16, 32)
        Me.btnPrincipal.Name = "btnPrincipal"
        Me.btnPrincipal.Size = New System.Drawing.Size(64, 32)
        Me.btnPrincipal.TabIndex = 0
        Me.btnPrincipal.Text = "Principal"
        '
        'btnSeguinte
        '
        Me.btnSeguinte.Location = New System.Drawing.Point(160, 24)
        Me.btnSeguinte.Name = "btnSeguinte"
        Me.btnSeguinte.Size = New System.Drawing.Size(80, 32)
        Me.btnSeguinte.TabIndex = 4
        Me.btnSeguinte.Text = "Seguinte"
        '
        'btnAnterior
        '
        Me.btnAnterior.Location = New System.Drawing.Point(16, 24)
        Me.btnAnterior.Name = "btnAnterior"
        Me.btnAnterior.Size = New System.Drawing.Size(80, 32)
        Me.btnAnterior.TabIndex = 5
        Me.btnAnterior.Text = "Anterior"
        '
        'btnGravar
        '
        Me.btnGravar.Location = New System.Drawing.Point(24, 24)
        Me.btnGravar.Name = "btnGravar"
        Me.btnGravar.Size = New System.Drawing.Size(80, 32)
        Me.btnGravar.TabIndex = 0
        Me.btnGravar.Text = "Gravar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Location = New System.Drawing.Point(120, 24)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(80, 32)
        Me.btnEliminar.TabIndex = 1
        Me.btnEliminar.Text = "Eliminar"
        '
        'txtnome
        '
        Me.txtnome.Location = New System.Drawing.Point(80, 32)
        Me.txtnome.Name = "txtnome"
        Me.txtnome.Size = New System.Drawing.Size(168, 20)
        Me.txtnome.TabIndex = 9
        '
        'txtApelido
        '
        Me.txtApelido.Location = New System.Drawing.Point(368, 32)
        Me.txtApelido.Name = "txtApelido"
        Me.txtApelido.Size = New System.Drawing.Size(168, 20)
        Me.txtApelido.TabIndex = 10
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(80, 64)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(168, 20)
        Me.txtEmail.TabIndex = 11
        '
        'lblNome
        '
        Me.lblNome.Location = New System.Drawing.Point(24, 32)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(56, 16)
        Me.lblNome.TabIndex = 13
        Me.lblNome.Text = "Nome:"
        '
        'lblApelido
        '
        Me.lblApelido.Location = New System.Drawing.Point(304, 32)
        Me.lblApelido.Name = "lblApelido"
        Me.lblApelido.Size = New System.Drawing.Size(48, 16)
        Me.lblApelido.TabIndex = 14
        Me.lblApelido.Text = "Apelido:"
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(24, 64)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(56, 16)
        Me.lblEmail.TabIndex = 15
        Me.lblEmail.Text = "E-mail:"
        '
        'lblTelefone
        '
        Me.lblTelefone.Location = New System.Drawing.Point(304, 64)
        Me.lblTelefone.Name = "lblTelefone"
        Me.lblTelefone.Size = New System.Drawing.Size(56, 16)
        Me.lblTelefone.TabIndex = 16
        Me.lblTelefone.Text = "Telefone:"
        '
        'lblEmpresa
        '
        Me.lblEmpresa.Location = New System.Drawing.Point(24, 96)
        Me.lblEmpresa.Name = "lblEmpresa"
        Me.lblEmpresa.Size = New System.Drawing.Size(56, 16)
        Me.lblEmpresa.TabIndex = 17
        Me.lblEmpresa.Text = "Empresa:"
        '
        'txtTelefone
        '
        Me.txtTelefone.Location = New System.Drawing.Point(368, 64)
        Me.txtTelefone.Name = "txtTelefone"
        Me.txtTelefone.Size = New System.Drawing.Size(168, 20)
        Me.txtTelefone.TabIndex = 18
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New System.Drawing.Point(80, 96)
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New System.Drawing.Size(168, 20)
        Me.txtEmpresa.TabIndex = 19
        '
        'lblSexo
        '
        Me.lblSexo.Location = New System.Drawing.Point(134, 160)
        Me.lblSexo.Name = "lblSexo"
        Me.lblSexo.Size = New System.Drawing.Size(48, 16)
        Me.lblSexo.TabIndex = 24
        Me.lblSexo.Text = "Sexo:"
        '
        'lblDataDeNascimento
        '
        Me.lblDataDeNascimento.Location = New System.Drawing.Point(134, 132)
        Me.lblDataDeNascimento.Name = "lblDataDeNascimento"
        Me.lblDataDeNascimento.Size = New System.Drawing.Size(114, 20)
        Me.lblDataDeNascimento.TabIndex = 25
        Me.lblDataDeNascimento.Text = "Data de Nascimento:"
        '
        'GrpContactos
        '
        Me.GrpContactos.Controls.Add(Me.TxtIndex)
        Me.GrpContactos.Controls.Add(Me.btnSeguinte)
        Me.GrpContactos.Controls.Add(Me.btnAnterior)
        Me.GrpContactos.Location = New System.Drawing.Point(32, 8)
        Me.GrpContactos.Name = "GrpContactos"
        Me.GrpContactos.Size = New System.Drawing.Size(256, 72)
        Me.GrpContactos.TabIndex = 30
        Me.GrpContactos.TabStop = False
        Me.GrpContactos.Text = "Contatos:"
        '
        'TxtIndex
        '
        Me.TxtIndex.Location = New System.Drawing.Point(104, 30)
        Me.TxtIndex.Name = "TxtIndex"
        Me.TxtIndex.Size = New System.Drawing.Size(48, 20)
        Me.TxtIndex.TabIndex = 6
        '
        'GrpDados
        '
        Me.GrpDados.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GrpDados.Controls.Add(Me.LblTelemovel)
        Me.GrpDados.Controls.Add(Me.TxtCelular)
        Me.GrpDados.Controls.Add(Me.DateTimePicker1)
        Me.GrpDados.Controls.Add(Me.RadFeminino)
        Me.GrpDados.Controls.Add(Me.radMasculino)
        Me.GrpDados.Controls.Add(Me.lblNome)
        Me.GrpDados.Controls.Add(Me.lblApelido)
        Me.GrpDados.Controls.Add(Me.txtnome)
        Me.GrpDados.Controls.Add(Me.txtApelido)
        Me.GrpDados.Controls.Add(Me.lblEmail)
        Me.GrpDados.Controls.Add(Me.txtEmail)
        Me.GrpDados.Controls.Add(Me.lblTelefone)
        Me.GrpDados.Controls.Add(Me.txtTelefone)
        Me.GrpDados.Controls.Add(Me.lblEmpresa)
        Me.GrpDados.Controls.Add(Me.txtEmpresa)
        Me.GrpDados.Controls.Add(Me.lblSexo)
        Me.GrpDados.Controls.Add(Me.lblDataDeNascimento)
        Me.GrpDados.Location = New System.Drawing.Point(32, 96)
        Me.GrpDados.Name = "GrpDados"
        Me.GrpDados.Size = New System.Drawing.Size(576, 192)
        Me.GrpDados.TabIndex = 31
        Me.GrpDados.TabStop = False
        Me.GrpDados.Text = "Dados:"
        '
        'LblTelemovel
        '
        Me.LblTelemovel.Location = New System.Drawing.Point(304, 96)
        Me.LblTelemovel.Name = "LblTelemovel"
        Me.LblTelemovel.Size = New System.Drawing.Size(64, 16)
        Me.LblTelemovel.TabIndex = 31
        Me.LblTelemovel.Text = "Celular:"
        '
        'TxtCelular
        '
        Me.TxtCelular.Location = New System.Drawing.Point(368, 96)
        Me.TxtCelular.Name = "TxtCelular"
        Me.TxtCelular.Size = New System.Drawing.Size(168, 20)
        Me.TxtCelular.TabIndex = 30
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(312, 128)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(224, 20)
        Me.DateTimePicker1.TabIndex = 29
        '
        'RadFeminino
        '
        Me.RadFeminino.Location = New System.Drawing.Point(456, 160)
        Me.RadFeminino.Name = "RadFeminino"
        Me.RadFeminino.Size = New System.Drawing.Size(80, 24)
        Me.RadFeminino.TabIndex = 28
        Me.RadFeminino.Text = "Feminino"
        '
        'radMasculino
        '
        Me.radMasculino.Location = New System.Drawing.Point(312, 160)
        Me.radMasculino.Name = "radMasculino"
        Me.radMasculino.Size = New System.Drawing.Size(80, 24)
        Me.radMasculino.TabIndex = 27
        Me.radMasculino.Text = "Masculino"
        '
        'GrpNavegação
        '
        Me.GrpNavegação.Controls.Add(Me.btnPrincipal)
        Me.GrpNavegação.Location = New System.Drawing.Point(32, 304)
        Me.GrpNavegação.Name = "GrpNavegação"
        Me.GrpNavegação.Size = New System.Drawing.Size(96, 88)
        Me.GrpNavegação.TabIndex = 32
        Me.GrpNavegação.TabStop = False
        Me.GrpNavegação.Text = "Navegação:"
        '
        'GrpRegisto
        '
        Me.GrpRegisto.Controls.Add(Me.btnGravar)
        Me.GrpRegisto.Controls.Add(Me.btnEliminar)
        Me.GrpRegisto.Location = New System.Drawing.Point(304, 8)
        Me.GrpRegisto.Name = "GrpRegisto"
        Me.GrpRegisto.Size = New System.Drawing.Size(304, 72)
        Me.GrpRegisto.TabIndex = 33
        Me.GrpRegisto.TabStop = False
        Me.GrpRegisto.Text = "Registo:"
        '
        'frmManutencao
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(640, 408)
        Me.Controls.Add(Me.GrpRegisto)
        Me.Controls.Add(Me.GrpNavegação)
        Me.Controls.Add(Me.GrpDados)
        Me.Controls.Add(Me.GrpContactos)
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "frmManutencao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Manutenção"
        Me.GrpContactos.ResumeLayout(False)
        Me.GrpContactos.PerformLayout()
        Me.GrpDados.ResumeLayout(False)
        Me.GrpDados.PerformLayout()
        Me.GrpNavegação.ResumeLayout(False)
        Me.GrpRegisto.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
