<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pilint
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lbl_msg = New System.Windows.Forms.Label
        Me.txt_x = New System.Windows.Forms.TextBox
        Me.txt_y = New System.Windows.Forms.TextBox
        Me.WidthLabel = New System.Windows.Forms.Label
        Me.HeightLabel = New System.Windows.Forms.Label
        Me.lbl_informacao = New System.Windows.Forms.Label
        Me.btn_help = New System.Windows.Forms.Button
        Me.btn_cancelar = New System.Windows.Forms.Button
        Me.btn_prosseguir = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.HPilint
        Me.PictureBox1.Location = New System.Drawing.Point(5, 46)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'lbl_msg
        '
        Me.lbl_msg.AutoSize = True
        Me.lbl_msg.ForeColor = System.Drawing.Color.Teal
        Me.lbl_msg.Location = New System.Drawing.Point(262, 46)
        Me.lbl_msg.Name = "lbl_msg"
        Me.lbl_msg.Size = New System.Drawing.Size(130, 13)
        Me.lbl_msg.TabIndex = 1
        Me.lbl_msg.Text = "Dimensões sempre em cm"
        '
        'txt_x
        '
        Me.txt_x.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_x.Location = New System.Drawing.Point(317, 79)
        Me.txt_x.Name = "txt_x"
        Me.txt_x.Size = New System.Drawing.Size(96, 20)
        Me.txt_x.TabIndex = 2
        '
        'txt_y
        '
        Me.txt_y.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_y.Location = New System.Drawing.Point(317, 105)
        Me.txt_y.Name = "txt_y"
        Me.txt_y.Size = New System.Drawing.Size(96, 20)
        Me.txt_y.TabIndex = 3
        '
        'WidthLabel
        '
        Me.WidthLabel.AutoSize = True
        Me.WidthLabel.ForeColor = System.Drawing.Color.Teal
        Me.WidthLabel.Location = New System.Drawing.Point(265, 82)
        Me.WidthLabel.Name = "WidthLabel"
        Me.WidthLabel.Size = New System.Drawing.Size(41, 13)
        Me.WidthLabel.TabIndex = 4
        Me.WidthLabel.Text = "Lado X"
        '
        'HeightLabel
        '
        Me.HeightLabel.AutoSize = True
        Me.HeightLabel.ForeColor = System.Drawing.Color.Teal
        Me.HeightLabel.Location = New System.Drawing.Point(265, 112)
        Me.HeightLabel.Name = "HeightLabel"
        Me.HeightLabel.Size = New System.Drawing.Size(41, 13)
        Me.HeightLabel.TabIndex = 5
        Me.HeightLabel.Text = "Lado Y"
        '
        'lbl_informacao
        '
        Me.lbl_informacao.AutoSize = True
        Me.lbl_informacao.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_informacao.ForeColor = System.Drawing.Color.Teal
        Me.lbl_informacao.Location = New System.Drawing.Point(63, 17)
        Me.lbl_informacao.Name = "lbl_informacao"
        Me.lbl_informacao.Size = New System.Drawing.Size(311, 16)
        Me.lbl_informacao.TabIndex = 6
        Me.lbl_informacao.Text = "Clique na imagem para definir o ponto de inserção:"
        '
        'btn_help
        '
        Me.btn_help.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_help.ForeColor = System.Drawing.Color.Teal
        Me.btn_help.Location = New System.Drawing.Point(251, 222)
        Me.btn_help.Name = "btn_help"
        Me.btn_help.Size = New System.Drawing.Size(80, 29)
        Me.btn_help.TabIndex = 7
        Me.btn_help.Text = "Como usar"
        Me.btn_help.UseVisualStyleBackColor = True
        '
        'btn_cancelar
        '
        Me.btn_cancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cancelar.ForeColor = System.Drawing.Color.Teal
        Me.btn_cancelar.Location = New System.Drawing.Point(251, 257)
        Me.btn_cancelar.Name = "btn_cancelar"
        Me.btn_cancelar.Size = New System.Drawing.Size(80, 29)
        Me.btn_cancelar.TabIndex = 8
        Me.btn_cancelar.Text = "Cancelar"
        Me.btn_cancelar.UseVisualStyleBackColor = True
        '
        'btn_prosseguir
        '
        Me.btn_prosseguir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_prosseguir.ForeColor = System.Drawing.Color.Teal
        Me.btn_prosseguir.Location = New System.Drawing.Point(332, 257)
        Me.btn_prosseguir.Name = "btn_prosseguir"
        Me.btn_prosseguir.Size = New System.Drawing.Size(80, 29)
        Me.btn_prosseguir.TabIndex = 9
        Me.btn_prosseguir.Text = "Prosseguir"
        Me.btn_prosseguir.UseVisualStyleBackColor = True
        '
        'Pilint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(418, 298)
        Me.Controls.Add(Me.btn_prosseguir)
        Me.Controls.Add(Me.btn_cancelar)
        Me.Controls.Add(Me.btn_help)
        Me.Controls.Add(Me.lbl_informacao)
        Me.Controls.Add(Me.HeightLabel)
        Me.Controls.Add(Me.WidthLabel)
        Me.Controls.Add(Me.txt_y)
        Me.Controls.Add(Me.txt_x)
        Me.Controls.Add(Me.lbl_msg)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Pilint"
        Me.ShowIcon = False
        Me.Text = "E.Velsavio Software"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_msg As System.Windows.Forms.Label
    Friend WithEvents txt_x As System.Windows.Forms.TextBox
    Friend WithEvents txt_y As System.Windows.Forms.TextBox
    Friend WithEvents WidthLabel As System.Windows.Forms.Label
    Friend WithEvents HeightLabel As System.Windows.Forms.Label
    Friend WithEvents lbl_informacao As System.Windows.Forms.Label
    Friend WithEvents btn_help As System.Windows.Forms.Button
    Friend WithEvents btn_cancelar As System.Windows.Forms.Button
    Friend WithEvents btn_prosseguir As System.Windows.Forms.Button
End Class
