Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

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

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Public WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents btnApresentacao As System.Windows.Forms.Button
    Friend WithEvents btnManutencao As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DlgLer As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DlgSalvar As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MnuLer As System.Windows.Forms.MenuItem
    Friend WithEvents MnuGravar As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSair As System.Windows.Forms.MenuItem
    Friend WithEvents MnuManutencao As System.Windows.Forms.MenuItem
    Friend WithEvents MnuApresentaccao As System.Windows.Forms.MenuItem
    Friend WithEvents MnuAjuda As System.Windows.Forms.MenuItem
    Friend WithEvents MnuAcercaDe As System.Windows.Forms.MenuItem
    Friend WithEvents CtmnuLer As System.Windows.Forms.MenuItem
    Friend WithEvents CtmnuGravar As System.Windows.Forms.MenuItem
    Friend WithEvents Ctmnusair As System.Windows.Forms.MenuItem
    Friend WithEvents CtmnuManutencao As System.Windows.Forms.MenuItem
    Friend WithEvents CtmnuApresentacao As System.Windows.Forms.MenuItem
    Friend WithEvents CtmnuAjuda As System.Windows.Forms.MenuItem
    Friend WithEvents CtmnuAcercaDe As System.Windows.Forms.MenuItem
    Friend WithEvents btnabriragenda As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipal))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MnuLer = New System.Windows.Forms.MenuItem()
        Me.MnuGravar = New System.Windows.Forms.MenuItem()
        Me.mnuSair = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MnuManutencao = New System.Windows.Forms.MenuItem()
        Me.MnuApresentaccao = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.MnuAjuda = New System.Windows.Forms.MenuItem()
        Me.MnuAcercaDe = New System.Windows.Forms.MenuItem()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.MenuItem11 = New System.Windows.Forms.MenuItem()
        Me.CtmnuLer = New System.Windows.Forms.MenuItem()
        Me.CtmnuGravar = New System.Windows.Forms.MenuItem()
        Me.Ctmnusair = New System.Windows.Forms.MenuItem()
        Me.MenuItem12 = New System.Windows.Forms.MenuItem()
        Me.CtmnuManutencao = New System.Windows.Forms.MenuItem()
        Me.CtmnuApresentacao = New System.Windows.Forms.MenuItem()
        Me.MenuItem18 = New System.Windows.Forms.MenuItem()
        Me.CtmnuAjuda = New System.Windows.Forms.MenuItem()
        Me.CtmnuAcercaDe = New System.Windows.Forms.MenuItem()
        Me.btnApresentacao = New System.Windows.Forms.Button()
        Me.btnManutencao = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DlgLer = New System.Windows.Forms.OpenFileDialog()
        Me.DlgSalvar = New System.Windows.Forms.SaveFileDialog()
        Me.btnabriragenda = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem5, Me.MenuItem8})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuLer, Me.MnuGravar, Me.mnuSair})
        Me.MenuItem1.Text = "&Arquivo"
        '
        'MnuLer
        '
        Me.MnuLer.Index = 0
        Me.MnuLer.Text = "&Ler"
        '
        'MnuGravar
        '
        Me.MnuGravar.Index = 1
        Me.MnuGravar.Text = "&Gravar"
        '
        'mnuSair
        '
        Me.mnuSair.Index = 2
        Me.mnuSair.Text = "&Sair"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuManutencao, Me.MnuApresentaccao})
        Me.MenuItem5.Text = "&Gestão"
        '
        'MnuManutencao
        '
        Me.MnuManutencao.Index = 0
        Me.MnuManutencao.Text = "&Manuntenção"
        '
        'MnuApresentaccao
        '
        Me.MnuApresentaccao.Index = 1
        Me.MnuApresentaccao.Text = "&Apresentação"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 2
        Me.MenuItem8.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuAjuda, Me.MnuAcercaDe})
        Me.MenuItem8.Text = "&Ajuda"
        '
        'MnuAjuda
        '
        Me.MnuAjuda.Index = 0
        Me.MnuAjuda.Text = "&Ajuda"
        '
        'MnuAcercaDe
        '
        Me.MnuAcercaDe.Index = 1
        Me.MnuAcercaDe.Text = "&Sobre..."
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem11, Me.MenuItem12, Me.MenuItem18})
        '
        'MenuItem11
        '
        Me.MenuItem11.DefaultItem = True
        Me.MenuItem11.Index = 0
        Me.MenuItem11.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CtmnuLer, Me.CtmnuGravar, Me.Ctmnusair})
        Me.MenuItem11.RadioCheck = True
        Me.MenuItem11.Text = "&Ficheiro"
        '
        'CtmnuLer
        '
        Me.CtmnuLer.Index = 0
        Me.CtmnuLer.Text = "&Ler"
        '
        'CtmnuGravar
        '
        Me.CtmnuGravar.Index = 1
        Me.CtmnuGravar.Text = "Gravar"
        '
        'Ctmnusair
        '
        Me.Ctmnusair.Index = 2
        Me.Ctmnusair.Text = "&Sair"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 1
        Me.MenuItem12.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CtmnuManutencao, Me.CtmnuApresentacao})
        Me.MenuItem12.Text = "Gestão"
        '
        'CtmnuManutencao
        '
        Me.CtmnuManutencao.Index = 0
        Me.CtmnuManutencao.Text = "&Manutenção"
        '
        'CtmnuApresentacao
        '
        Me.CtmnuApresentacao.Index = 1
        Me.CtmnuApresentacao.Text = "&Apresentação"
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 2
        Me.MenuItem18.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CtmnuAjuda, Me.CtmnuAcercaDe})
        Me.MenuItem18.Text = "&Ajuda"
        '
        'CtmnuAjuda
        '
        Me.CtmnuAjuda.Index = 0
        Me.CtmnuAjuda.Text = "&Ajuda"
        '
        'CtmnuAcercaDe
        '
        Me.CtmnuAcercaDe.Index = 1
        Me.CtmnuAcercaDe.Text = "A&cerca de..."
        '
        'btnApresentacao
        '
        Me.btnApresentacao.Location = New System.Drawing.Point(40, 216)
        Me.btnApresentacao.Name = "btnApresentacao"
        Me.btnApresentacao.Size = New System.Drawing.Size(104, 40)
        Me.btnApresentacao.TabIndex = 0
        Me.btnApresentacao.Text = "Apresentação"
        '
        'btnManutencao
        '
        Me.btnManutencao.Location = New System.Drawing.Point(176, 216)
        Me.btnManutencao.Name = "btnManutencao"
        Me.btnManutencao.Size = New System.Drawing.Size(104, 40)
        Me.btnManutencao.TabIndex = 1
        Me.btnManutencao.Text = "Manutenção"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.SystemColors.InactiveBorder
        Me.DateTimePicker1.Location = New System.Drawing.Point(40, 280)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(240, 20)
        Me.DateTimePicker1.TabIndex = 2
        '
        'btnabriragenda
        '
        Me.btnabriragenda.Location = New System.Drawing.Point(112, 328)
        Me.btnabriragenda.Name = "btnabriragenda"
        Me.btnabriragenda.Size = New System.Drawing.Size(104, 40)
        Me.btnabriragenda.TabIndex = 8
        Me.btnabriragenda.Text = "Abrir a sua agenda"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(84, 46)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(156, 118)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'frmPrincipal
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(336, 409)
        Me.ContextMenu = Me.ContextMenu1
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnabriragenda)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.btnManutencao)
        Me.Controls.Add(Me.btnApresentacao)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Menu = Me.MainMenu1
        Me.Name = "frmPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Principal "
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
