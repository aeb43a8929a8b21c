<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Conexoes
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            ' The last preview loaded from disk goes with the form.
            If disposing AndAlso img_conexao.Image IsNot Nothing Then img_conexao.Image.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.list_family = New System.Windows.Forms.ListBox
        Me.list_item = New System.Windows.Forms.ListBox
        Me.btn_help = New System.Windows.Forms.Button
        Me.btn_cancelar = New System.Windows.Forms.Button
        Me.btn_prosseguir = New System.Windows.Forms.Button
        Me.img_conexao = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.img_conexao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'list_family
        '
        Me.list_family.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.list_family.FormattingEnabled = True
        Me.list_family.ItemHeight = 15
        Me.list_family.Items.AddRange(New Object() {"Joelhos 45º", "Joelhos 90º", "Joelhos inferiores", "Joelhos superiores", "Junções 45º", "Junções 90º", "Reduções", "Tês simples", "Tês duplos", "Curvas"})
        Me.list_family.Location = New System.Drawing.Point(8, 231)
        Me.list_family.Name = "list_family"
        Me.list_family.Size = New System.Drawing.Size(237, 199)
        Me.list_family.TabIndex = 1
        '
        'list_item
        '
        Me.list_item.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.list_item.FormattingEnabled = True
        Me.list_item.ItemHeight = 15
        Me.list_item.Location = New System.Drawing.Point(252, 36)
        Me.list_item.Name = "list_item"
        Me.list_item.Size = New System.Drawing.Size(172, 394)
        Me.list_item.TabIndex = 2
        '
        'btn_help
        '
        Me.btn_help.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_help.ForeColor = System.Drawing.Color.Teal
        Me.btn_help.Location = New System.Drawing.Point(11, 458)
        Me.btn_help.Name = "btn_help"
        Me.btn_help.Size = New System.Drawing.Size(122, 35)
        Me.btn_help.TabIndex = 3
        Me.btn_help.Text = "Como usar"
        Me.btn_help.UseVisualStyleBackColor = True
        '
        'btn_cancelar
        '
        Me.btn_cancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cancelar.ForeColor = System.Drawing.Color.Teal
        Me.btn_cancelar.Location = New System.Drawing.Point(156, 458)
        Me.btn_cancelar.Name = "btn_cancelar"
        Me.btn_cancelar.Size = New System.Drawing.Size(122, 35)
        Me.btn_cancelar.TabIndex = 4
        Me.btn_cancelar.Text = "Cancelar"
        Me.btn_cancelar.UseVisualStyleBackColor = True
        '
        'btn_prosseguir
        '
        Me.btn_prosseguir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_prosseguir.ForeColor = System.Drawing.Color.Teal
        Me.btn_prosseguir.Location = New System.Drawing.Point(301, 458)
        Me.btn_prosseguir.Name = "btn_prosseguir"
        Me.btn_prosseguir.Size = New System.Drawing.Size(122, 35)
        Me.btn_prosseguir.TabIndex = 5
        Me.btn_prosseguir.Text = "Prosseguir"
        Me.btn_prosseguir.UseVisualStyleBackColor = True
        '
        'img_conexao
        '
        Me.img_conexao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.img_conexao.Location = New System.Drawing.Point(5, 36)
        Me.img_conexao.Name = "img_conexao"
        Me.img_conexao.Size = New System.Drawing.Size(240, 180)
        Me.img_conexao.TabIndex = 0
        Me.img_conexao.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(406, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Selecione um tipo na lista à esquerda e a peça desejada na lista à direita"
        '
        'Conexoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(430, 505)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_prosseguir)
        Me.Controls.Add(Me.btn_cancelar)
        Me.Controls.Add(Me.btn_help)
        Me.Controls.Add(Me.list_item)
        Me.Controls.Add(Me.list_family)
        Me.Controls.Add(Me.img_conexao)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Conexoes"
        Me.ShowIcon = False
        Me.Text = "E.Velsavio Software"
        Me.TopMost = True
        CType(Me.img_conexao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents img_conexao As System.Windows.Forms.PictureBox
    Friend WithEvents list_family As System.Windows.Forms.ListBox
    Friend WithEvents list_item As System.Windows.Forms.ListBox
    Friend WithEvents btn_help As System.Windows.Forms.Button
    Friend WithEvents btn_cancelar As System.Windows.Forms.Button
    Friend WithEvents btn_prosseguir As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
