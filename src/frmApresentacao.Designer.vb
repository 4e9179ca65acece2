Option Strict Off
Option Explicit On
Partial Class frmApresentacao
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
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents btnPrincipal As System.Windows.Forms.Button
    Friend WithEvents btnPrimeiroRegisto As System.Windows.Forms.Button
    Friend WithEvents btnUltimoregisto As System.Windows.Forms.Button
    Friend WithEvents btnSeguinte As System.Windows.Forms.Button
    Friend WithEvents btnAnterior As System.Windows.Forms.Button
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
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GrpContactos As System.Windows.Forms.GroupBox
    Friend WithEvents LblTelemovel As System.Windows.Forms.Label
    Friend WithEvents TxtCelular As System.Windows.Forms.TextBox
    Friend WithEvents RadFeminino As System.Windows.Forms.RadioButton
    Friend WithEvents radMasculino As System.Windows.Forms.RadioButton
    Friend WithEvents TxtIndex As System.Windows.Forms.TextBox
    Friend WithEvents mnuPrincipal As System.Windows.Forms.MenuItem
    Friend WithEvents TxtDados As System.Windows.Forms.TextBox
    Friend WithEvents mnuAjuda As System.Windows.Forms.MenuItem
    Friend WithEvents MnuAcercade As System.Windows.Forms.MenuItem
    Friend WithEvents grplistar As System.Windows.Forms.GroupBox
    Friend WithEvents BtnListar As System.Windows.Forms.Button
    Friend WithEvents rdNome As System.Windows.Forms.RadioButton
    Friend WithEvents rdApelido As System.Windows.Forms.RadioButton
    Friend WithEvents rdEmpresa As System.Windows.Forms.RadioButton
    Friend WithEvents lstListar As System.Windows.Forms.ListBox
    Friend WithEvents btnNome As System.Windows.Forms.Button
    Friend WithEvents GrpProcurar As System.Windows.Forms.GroupBox
    Friend WithEvents BtnEmpresa As System.Windows.Forms.Button
    Friend WithEvents BtnApelido As System.Windows.Forms.Button
    Friend WithEvents grpordenar As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnordenar As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim configurationAppSettings As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmApresentacao))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuPrincipal = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.mnuAjuda = New System.Windows.Forms.MenuItem
        Me.MnuAcercade = New System.Windows.Forms.MenuItem
        Me.btnPrincipal = New System.Windows.Forms.Button
        Me.btnPrimeiroRegisto = New System.Windows.Forms.Button
        Me.btnUltimoregisto = New System.Windows.Forms.Button
        Me.btnSeguinte = New System.Windows.Forms.Button
        Me.btnAnterior = New System.Windows.Forms.Button
        Me.btnNome = New System.Windows.Forms.Button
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
        Me.GrpProcurar = New System.Windows.Forms.GroupBox
        Me.BtnEmpresa = New System.Windows.Forms.Button
        Me.BtnApelido = New System.Windows.Forms.Button
        Me.TxtDados = New System.Windows.Forms.TextBox
        Me.grplistar = New System.Windows.Forms.GroupBox
        Me.rdEmpresa = New System.Windows.Forms.RadioButton
        Me.rdApelido = New System.Windows.Forms.RadioButton
        Me.rdNome = New System.Windows.Forms.RadioButton
        Me.BtnListar = New System.Windows.Forms.Button
        Me.lstListar = New System.Windows.Forms.ListBox
        Me.grpordenar = New System.Windows.Forms.GroupBox
        Me.btnordenar = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GrpContactos.SuspendLayout()
        Me.GrpDados.SuspendLayout()
        Me.GrpNavegação.SuspendLayout()
        Me.GrpProcurar.SuspendLayout()
        Me.grplistar.SuspendLayout()
        Me.grpordenar.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem5})
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPrincipal})
        Me.MenuItem2.Text = "Gestão"
        '
        'mnuPrincipal
        '
        Me.mnuPrincipal.Index = 0
        Me.mnuPrincipal.Text = "Principal"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAjuda, Me.MnuAcercade})
        Me.MenuItem5.Text = "Ajuda"
        '
        'mnuAjuda
        '
        Me.mnuAjuda.Index = 0
        Me.mnuAjuda.Text = "Ajuda"
        '
        'MnuAcercade
        '
        Me.MnuAcercade.Index = 1
        Me.MnuAcercade.Text = "&Sobre..."
        '
        'btnPrincipal
        '
        Me.btnPrincipal.Location = New System.Drawing.Point(16, 32)
        Me.btnPrincipal.Name = "btnPrincipal"
        Me.btnPrincipal.Size = New System.Drawing.Size(64, 32)
        Me.btnPrincipal.TabIndex = 0
        Me.btnPrincipal.Text = "Principal"
        '
        'btnPrimeiroRegisto
        '
        Me.btnPrimeiroRegisto.Location = New System.Drawing.Point(16, 24)
        Me.btnPrimeiroRegisto.Name = "btnPrimeiroRegisto"
        Me.btnPrimeiroRegisto.Size = New System.Drawing.Size(80, 32)
        Me.btnPrimeiroRegisto.TabIndex = 2
        Me.btnPrimeiroRegisto.Text = "Primeiro Registo"
        '
        'btnUltimoregisto
        '
        Me.btnUltimoregisto.Location = New System.Drawing.Point(160, 24)
        Me.btnUltimoregisto.Name = "btnUltimoregisto"
        Me.btnUltimoregisto.Size = New System.Drawing.Size(80, 32)
        Me.btnUltimoregisto.TabIndex = 3
        Me.btnUltimoregisto.Text = "Ultimo Registro"
        '
        'btnSeguinte
        '
        Me.btnSeguinte.Location = New System.Drawing.Point(160, 88)
        Me.btnSeguinte.Name = "btnSeguinte"
        Me.btnSeguinte.Size = New System.Drawing.Size(80, 32)
        Me.btnSeguinte.TabIndex = 4
        Me.btnSeguinte.Text = "Seguinte"
        '
        'btnAnterior
        '
        Me.btnAnterior.Location = New System.Drawing.Point(16, 88)
        Me.btnAnterior.Name = "btnAnterior"
        Me.btnAnterior.Size = New System.Drawing.Size(80, 32)
        Me.btnAnterior.TabIndex = 5
        Me.btnAnterior.Text = "Anterior"
        '
        'btnNome
        '
        Me.btnNome.Location = New System.Drawing.Point(24, 32)
        Me.btnNome.Name = "btnNome"
        Me.btnNome.Size = New System.Drawing.Size(72, 32)
        Me.btnNome.TabIndex = 6
        Me.btnNome.Text = "Nome:"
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
        Me.lblTelefone.RightToLeft = System.Windows.Forms.RightToLeft.No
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
        Me.GrpContactos.Controls.Add(Me.btnPrimeiroRegisto)
        Me.GrpContactos.Controls.Add(Me.btnUltimoregisto)
        Me.GrpContactos.Controls.Add(Me.btnSeguinte)
        Me.GrpContactos.Controls.Add(Me.btnAnterior)
        Me.GrpContactos.Location = New System.Drawing.Point(32, 8)
        Me.GrpContactos.Name = "GrpContactos"
        Me.GrpContactos.Size = New System.Drawing.Size(256, 144)
        Me.GrpContactos.TabIndex = 30
        Me.GrpContactos.TabStop = False
        Me.GrpContactos.Text = "Contatos:"
        '
        'TxtIndex
        '
        Me.TxtIndex.Location = New System.Drawing.Point(104, 64)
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
        Me.GrpDados.Location = New System.Drawing.Point(32, 168)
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
        Me.GrpNavegação.Location = New System.Drawing.Point(32, 440)
        Me.GrpNavegação.Name = "GrpNavegação"
        Me.GrpNavegação.Size = New System.Drawing.Size(96, 88)
        Me.GrpNavegação.TabIndex = 32
        Me.GrpNavegação.TabStop = False
        Me.GrpNavegação.Text = "Navegação:"
        '
        'GrpProcurar
        '
        Me.GrpProcurar.Controls.Add(Me.BtnEmpresa)
        Me.GrpProcurar.Controls.Add(Me.BtnApelido)
        Me.GrpProcurar.Controls.Add(Me.TxtDados)
        Me.GrpProcurar.Controls.Add(Me.btnNome)
        Me.GrpProcurar.Location = New System.Drawing.Point(304, 8)
        Me.GrpProcurar.Name = "GrpProcurar"
        Me.GrpProcurar.Size = New System.Drawing.Size(304, 144)
        Me.GrpProcurar.TabIndex = 33
        Me.GrpProcurar.TabStop = False
        Me.GrpProcurar.Text = "Pesquisa:"
        '
        'BtnEmpresa
        '
        Me.BtnEmpresa.Location = New System.Drawing.Point(200, 32)
        Me.BtnEmpresa.Name = "BtnEmpresa"
        Me.BtnEmpresa.Size = New System.Drawing.Size(80, 32)
        Me.BtnEmpresa.TabIndex = 9
        Me.BtnEmpresa.Text = "Empresa:"
        '
        'BtnApelido
        '
        Me.BtnApelido.Location = New System.Drawing.Point(112, 32)
        Me.BtnApelido.Name = "BtnApelido"
        Me.BtnApelido.Size = New System.Drawing.Size(80, 32)
        Me.BtnApelido.TabIndex = 8
        Me.BtnApelido.Text = "Apelido:"
        '
        'TxtDados
        '
        Me.TxtDados.Location = New System.Drawing.Point(24, 96)
        Me.TxtDados.Name = "TxtDados"
        Me.TxtDados.Size = New System.Drawing.Size(256, 20)
        Me.TxtDados.TabIndex = 7
        '
        'grplistar
        '
        Me.grplistar.Controls.Add(Me.rdEmpresa)
        Me.grplistar.Controls.Add(Me.rdApelido)
        Me.grplistar.Controls.Add(Me.rdNome)
        Me.grplistar.Controls.Add(Me.BtnListar)
        Me.grplistar.Controls.Add(Me.lstListar)
        Me.grplistar.Location = New System.Drawing.Point(272, 376)
        Me.grplistar.Name = "grplistar"
        Me.grplistar.Size = New System.Drawing.Size(352, 152)
        Me.grplistar.TabIndex = 35
        Me.grplistar.TabStop = False
        Me.grplistar.Text = "Listar:"
        '
        'rdEmpresa
        '
        Me.rdEmpresa.Location = New System.Drawing.Point(272, 24)
        Me.rdEmpresa.Name = "rdEmpresa"
        Me.rdEmpresa.Size = New System.Drawing.Size(72, 16)
        Me.rdEmpresa.TabIndex = 4
        Me.rdEmpresa.Text = "Empresa"
        '
        'rdApelido
        '
        Me.rdApelido.Location = New System.Drawing.Point(192, 19)
        Me.rdApelido.Name = "rdApelido"
        Me.rdApelido.Size = New System.Drawing.Size(64, 26)
        Me.rdApelido.TabIndex = 3
        Me.rdApelido.Text = "Apelido"
        '
        'rdNome
        '
        Me.rdNome.Location = New System.Drawing.Point(120, 24)
        Me.rdNome.Name = "rdNome"
        Me.rdNome.Size = New System.Drawing.Size(56, 16)
        Me.rdNome.TabIndex = 2
        Me.rdNome.Text = "Nome"
        '
        'BtnListar
        '
        Me.BtnListar.Location = New System.Drawing.Point(16, 16)
        Me.BtnListar.Name = "BtnListar"
        Me.BtnListar.Size = New System.Drawing.Size(80, 24)
        Me.BtnListar.TabIndex = 1
        Me.BtnListar.Text = "Listar"
        '
        'lstListar
        '
        Me.lstListar.Location = New System.Drawing.Point(16, 56)
        Me.lstListar.Name = "lstListar"
        Me.lstListar.Size = New System.Drawing.Size(328, 82)
        Me.lstListar.Sorted = CBool(configurationAppSettings.GetValue("lslListar.Sorted", GetType(Boolean)))
        Me.lstListar.TabIndex = 0
        '
        'grpordenar
        '
        Me.grpordenar.Controls.Add(Me.btnordenar)
        Me.grpordenar.Location = New System.Drawing.Point(136, 440)
        Me.grpordenar.Name = "grpordenar"
        Me.grpordenar.Size = New System.Drawing.Size(120, 88)
        Me.grpordenar.TabIndex = 36
        Me.grpordenar.TabStop = False
        Me.grpordenar.Text = "Ordenar:"
        '
        'btnordenar
        '
        Me.btnordenar.Location = New System.Drawing.Point(32, 32)
        Me.btnordenar.Name = "btnordenar"
        Me.btnordenar.Size = New System.Drawing.Size(64, 32)
        Me.btnordenar.TabIndex = 0
        Me.btnordenar.Text = "Ordenar"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(107, 376)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(63, 50)
        Me.PictureBox1.TabIndex = 37
        Me.PictureBox1.TabStop = False
        '
        'frmApresentacao
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(640, 561)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.grpordenar)
        Me.Controls.Add(Me.GrpProcurar)
        Me.Controls.Add(Me.GrpNavegação)
        Me.Controls.Add(Me.GrpDados)
        Me.Controls.Add(Me.GrpContactos)
        Me.Controls.Add(Me.grplistar)
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Menu = Me.MainMenu1
        Me.Name = "frmApresentacao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Apresentação"
        Me.GrpContactos.ResumeLayout(False)
        Me.GrpContactos.PerformLayout()
        Me.GrpDados.ResumeLayout(False)
        Me.GrpDados.PerformLayout()
        Me.GrpNavegação.ResumeLayout(False)
        Me.GrpProcurar.ResumeLayout(False)
        Me.GrpProcurar.PerformLayout()
        Me.grplistar.ResumeLayout(False)
        Me.grpordenar.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
