<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAjuda
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ltbajuda As System.Windows.Forms.ListBox
    Friend WithEvents GrpNavegação As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrincipal As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ltbajuda = New System.Windows.Forms.ListBox
        Me.GrpNavegação = New System.Windows.Forms.GroupBox
        Me.btnPrincipal = New System.Windows.Forms.Button
        Me.GrpNavegação.SuspendLayout()
        Me.SuspendLayout()
        '
        'ltbajuda
        '
        Me.ltbajuda.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ltbajuda.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ltbajuda.ItemHeight = 16
        Me.ltbajuda.Items.AddRange(New Object() {"Form Principal", "Estão inseridas nele as opções fundamentais do sistema", "", "*Arquivo:", "*Ler: Permite abrir uma agenda", "*Gravar: Possibilita gravar uma agenda num arquivo", "*Sair: Sair da aplicação", "*Gestão:", vbTab + "*Manutenção: Permite acessar o formulário de manutenção - FrmManutenção", vbTab + "*Apresentação:Permite acessar o formulário de apresentação - FrmApresentação", "*Ajuda:", vbTab + "*Ajuda:Exibe o texto de ajuda", vbTab + "*Sobre... :Exibe informações da agenda", "*Botões:", "*Abrir agenda: abre a agenda salva ", "*Manutenção: Permite acessar o formulário de Manutenção", "*Apresentação: Permite acessar o formulário de Apresentação", "", "######################################################################", "", "Form Manutenção", "Estão inseridas as opções de inserção, alteração de registros na agenda", "", "Ao preencher os campos disponiveis pode gravar o seu contato, elimina-lo e alterá" & _
                    "-lo.", "", "O botão ""Anterior"" navega para o contato anterior", "", "O botão ""Seguinte"" navega para o contato seguinte", "", "O botão ""Gravar"" grava os dados no frmManutenção", "", "O botão ""Eliminar"" elimina o contato q se encontra em exibição", "", "O botão ""Principal"" Volta para a formulário Principal", "", "######################################################################", "", "FormApresentação", "Estão inseridas opções de leitura, navegação, pesquisa, listagem e ordenação.", "", "O botão ""Anterior"" e ""Seguinte""navega pelos contatos da agenda", "", "O botão ""Primeiro registro"" e ""Ultimo Registro""navega para o primeiro e ultimo r" & _
                    "egisto respectivamente.", "", "A pesquisa é efectuada por Nome, Apelido e Empresa. Sendo mostrado na tela o respe" & _
                    "ctivo resultado.", "", "A Listagem é feita através de Nome, Apelido e Empresa. Sendo depois mostrada abaixo.", "", "A ordenação ordena os registros do arquivo e colocados por ordem. "})
        Me.ltbajuda.Location = New System.Drawing.Point(32, 32)
        Me.ltbajuda.Name = "ltbajuda"
        Me.ltbajuda.Size = New System.Drawing.Size(760, 452)
        Me.ltbajuda.TabIndex = 1
        '
        'GrpNavegação
        '
        Me.GrpNavegação.Controls.Add(Me.btnPrincipal)
        Me.GrpNavegação.Location = New System.Drawing.Point(72, 520)
        Me.GrpNavegação.Name = "GrpNavegação"
        Me.GrpNavegação.Size = New System.Drawing.Size(152, 88)
        Me.GrpNavegação.TabIndex = 33
        Me.GrpNavegação.TabStop = False
        Me.GrpNavegação.Text = "Navegação"
        '
        'btnPrincipal
        '
        Me.btnPrincipal.Location = New System.Drawing.Point(40, 32)
        Me.btnPrincipal.Name = "btnPrincipal"
        Me.btnPrincipal.Size = New System.Drawing.Size(80, 32)
        Me.btnPrincipal.TabIndex = 0
        Me.btnPrincipal.Text = "Principal"
        '
        'frmAjuda
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(804, 622)
        Me.Controls.Add(Me.GrpNavegação)
        Me.Controls.Add(Me.ltbajuda)
        Me.Name = "frmAjuda"
        Me.Text = "Ajuda"
        Me.GrpNavegação.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
