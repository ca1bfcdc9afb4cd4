<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits evroNor.frmCadastro

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txtCategoriaID = New System.Windows.Forms.TextBox
        Me.txtCategoriaNome = New System.Windows.Forms.TextBox
        Me.txtCategoriaDescricao = New System.Windows.Forms.TextBox
        Me.trataErro = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.trataErro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtCategoriaDescricao)
        Me.GroupBox1.Controls.Add(Me.txtCategoriaNome)
        Me.GroupBox1.Controls.Add(Me.txtCategoriaID)
        Me.GroupBox1.Size = New System.Drawing.Size(459, 164)
        Me.GroupBox1.Controls.SetChildIndex(Me.txtCategoriaID, 0)
        Me.GroupBox1.Controls.SetChildIndex(Me.txtCategoriaNome, 0)
        Me.GroupBox1.Controls.SetChildIndex(Me.txtCategoriaDescricao, 0)
        Me.GroupBox1.Controls.SetChildIndex(Me.Label1, 0)
        Me.GroupBox1.Controls.SetChildIndex(Me.Label2, 0)
        Me.GroupBox1.Controls.SetChildIndex(Me.Label3, 0)
        '
        'btnAnterior
        '
        Me.btnAnterior.Location = New System.Drawing.Point(38, 182)
        '
        'btnProximo
        '
        Me.btnProximo.Location = New System.Drawing.Point(67, 182)
        '
        'btnPrimeiro
        '
        Me.btnPrimeiro.Location = New System.Drawing.Point(9, 182)
        '
        'btnUltimo
        '
        Me.btnUltimo.Location = New System.Drawing.Point(96, 182)
        '
        'btnNovo
        '
        Me.btnNovo.Image = CType(resources.GetObject("btnNovo.Image"), System.Drawing.Image)
        Me.btnNovo.Location = New System.Drawing.Point(131, 182)
        '
        'btnExcluir
        '
        Me.btnExcluir.Image = CType(resources.GetObject("btnExcluir.Image"), System.Drawing.Image)
        Me.btnExcluir.Location = New System.Drawing.Point(179, 182)
        '
        'btnSalvar
        '
        Me.btnSalvar.Image = CType(resources.GetObject("btnSalvar.Image"), System.Drawing.Image)
        Me.btnSalvar.Location = New System.Drawing.Point(228, 182)
        '
        'btnSair
        '
        Me.btnSair.Image = CType(resources.GetObject("btnSair.Image"), System.Drawing.Image)
        Me.btnSair.Location = New System.Drawing.Point(417, 182)
        '
        'txtCategoriaID
        '
        Me.txtCategoriaID.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCategoriaID.Location = New System.Drawing.Point(58, 36)
        Me.txtCategoriaID.Name = "txtCategoriaID"
        Me.txtCategoriaID.ReadOnly = True
        Me.txtCategoriaID.Size = New System.Drawing.Size(69, 20)
        Me.txtCategoriaID.TabIndex = 0
        '
        'txtCategoriaNome
        '
        Me.txtCategoriaNome.Location = New System.Drawing.Point(58, 77)
        Me.txtCategoriaNome.Name = "txtCategoriaNome"
        Me.txtCategoriaNome.Size = New System.Drawing.Size(256, 20)
        Me.txtCategoriaNome.TabIndex = 1
        '
        'txtCategoriaDescricao
        '
        Me.txtCategoriaDescricao.Location = New System.Drawing.Point(58, 124)
        Me.txtCategoriaDescricao.Name = "txtCategoriaDescricao"
        Me.txtCategoriaDescricao.Size = New System.Drawing.Size(384, 20)
        Me.txtCategoriaDescricao.TabIndex = 2
        '
        'trataErro
        '
        Me.trataErro.ContainerControl = Me
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(59, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Codigo"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(59, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Nome da Categoria"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(59, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Descrição da Categoria"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(478, 215)
        Me.Name = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.trataErro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtCategoriaDescricao As System.Windows.Forms.TextBox
    Friend WithEvents txtCategoriaNome As System.Windows.Forms.TextBox
    Friend WithEvents txtCategoriaID As System.Windows.Forms.TextBox
    Friend WithEvents trataErro As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
