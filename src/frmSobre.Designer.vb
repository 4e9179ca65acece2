<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSobre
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

    Friend WithEvents lblSobre As System.Windows.Forms.Label
    Friend WithEvents GrpNavegação As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrincipal As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSobre = New System.Windows.Forms.Label
        Me.GrpNavegação = New System.Windows.Forms.GroupBox
        Me.btnPrincipal = New System.Windows.Forms.Button
        Me.GrpNavegação.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSobre
        '
        Me.lblSobre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSobre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSobre.Location = New System.Drawing.Point(32, 32)
        Me.lblSobre.Name = "lblSobre"
        Me.lblSobre.Size = New System.Drawing.Size(320, 64)
        Me.lblSobre.TabIndex = 1
        Me.lblSobre.Text = "Ajenda 2" & vbCrLf & vbCrLf & "Agenda de contatos: ler, gravar, inserir, alterar, eliminar, pesquisar, listar e ordenar."
        '
        'GrpNavegação
        '
        Me.GrpNavegação.Controls.Add(Me.btnPrincipal)
        Me.GrpNavegação.Location = New System.Drawing.Point(32, 112)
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
        'frmSobre
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(384, 232)
        Me.Controls.Add(Me.GrpNavegação)
        Me.Controls.Add(Me.lblSobre)
        Me.Name = "frmSobre"
        Me.Text = "Sobre"
        Me.GrpNavegação.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
