<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Blocos
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            ' The block pictures that Load read from disk go with the form.
            If disposing Then
                For Each pic As PictureBox In Controls.OfType(Of PictureBox)()
                    If pic.Image IsNot Nothing Then pic.Image.Dispose()
                Next
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btn_prosseguir = New System.Windows.Forms.Button
        Me.btn_cancelar = New System.Windows.Forms.Button
        Me.btn_help = New System.Windows.Forms.Button
        Me.txt_escala = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BlockImage36 = New System.Windows.Forms.PictureBox
        Me.BlockImage35 = New System.Windows.Forms.PictureBox
        Me.BlockImage34 = New System.Windows.Forms.PictureBox
        Me.BlockImage33 = New System.Windows.Forms.PictureBox
        Me.BlockImage32 = New System.Windows.Forms.PictureBox
        Me.BlockImage31 = New System.Windows.Forms.PictureBox
        Me.BlockImage30 = New System.Windows.Forms.PictureBox
        Me.BlockImage29 = New System.Windows.Forms.PictureBox
        Me.BlockImage28 = New System.Windows.Forms.PictureBox
        Me.BlockImage27 = New System.Windows.Forms.PictureBox
        Me.BlockImage26 = New System.Windows.Forms.PictureBox
        Me.BlockImage25 = New System.Windows.Forms.PictureBox
        Me.BlockImage24 = New System.Windows.Forms.PictureBox
        Me.BlockImage23 = New System.Windows.Forms.PictureBox
        Me.BlockImage22 = New System.Windows.Forms.PictureBox
        Me.BlockImage21 = New System.Windows.Forms.PictureBox
        Me.BlockImage20 = New System.Windows.Forms.PictureBox
        Me.BlockImage19 = New System.Windows.Forms.PictureBox
        Me.BlockImage18 = New System.Windows.Forms.PictureBox
        Me.BlockImage17 = New System.Windows.Forms.PictureBox
        Me.BlockImage16 = New System.Windows.Forms.PictureBox
        Me.BlockImage15 = New System.Windows.Forms.PictureBox
        Me.BlockImage14 = New System.Windows.Forms.PictureBox
        Me.BlockImage13 = New System.Windows.Forms.PictureBox
        Me.BlockImage12 = New System.Windows.Forms.PictureBox
        Me.BlockImage11 = New System.Windows.Forms.PictureBox
        Me.BlockImage10 = New System.Windows.Forms.PictureBox
        Me.BlockImage9 = New System.Windows.Forms.PictureBox
        Me.BlockImage8 = New System.Windows.Forms.PictureBox
        Me.BlockImage7 = New System.Windows.Forms.PictureBox
        Me.BlockImage6 = New System.Windows.Forms.PictureBox
        Me.BlockImage5 = New System.Windows.Forms.PictureBox
        Me.BlockImage4 = New System.Windows.Forms.PictureBox
        Me.BlockImage3 = New System.Windows.Forms.PictureBox
        Me.BlockImage2 = New System.Windows.Forms.PictureBox
        Me.BlockImage1 = New System.Windows.Forms.PictureBox
        Me.lbl_bloco = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.BlockImage36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlockImage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_prosseguir
        '
        Me.btn_prosseguir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_prosseguir.ForeColor = System.Drawing.Color.Teal
        Me.btn_prosseguir.Location = New System.Drawing.Point(256, 350)
        Me.btn_prosseguir.Name = "btn_prosseguir"
        Me.btn_prosseguir.Size = New System.Drawing.Size(100, 32)
        Me.btn_prosseguir.TabIndex = 2
        Me.btn_prosseguir.Text = "Prosseguir"
        Me.btn_prosseguir.UseVisualStyleBackColor = True
        '
        'btn_cancelar
        '
        Me.btn_cancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cancelar.ForeColor = System.Drawing.Color.Teal
        Me.btn_cancelar.Location = New System.Drawing.Point(150, 350)
        Me.btn_cancelar.Name = "btn_cancelar"
        Me.btn_cancelar.Size = New System.Drawing.Size(100, 32)
        Me.btn_cancelar.TabIndex = 1
        Me.btn_cancelar.Text = "Cancelar"
        Me.btn_cancelar.UseVisualStyleBackColor = True
        '
        'btn_help
        '
        Me.btn_help.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_help.ForeColor = System.Drawing.Color.Teal
        Me.btn_help.Location = New System.Drawing.Point(44, 350)
        Me.btn_help.Name = "btn_help"
        Me.btn_help.Size = New System.Drawing.Size(100, 32)
        Me.btn_help.TabIndex = 0
        Me.btn_help.Text = "Como usar"
        Me.btn_help.UseVisualStyleBackColor = True
        '
        'txt_escala
        '
        Me.txt_escala.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_escala.Location = New System.Drawing.Point(6, 312)
        Me.txt_escala.MaxLength = 8
        Me.txt_escala.Name = "txt_escala"
        Me.txt_escala.Size = New System.Drawing.Size(60, 20)
        Me.txt_escala.TabIndex = 3
        Me.txt_escala.Text = "1.0"
        Me.txt_escala.WordWrap = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Teal
        Me.Label1.Location = New System.Drawing.Point(72, 314)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 16)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Fator de Escala"
        '
        'BlockImage36
        '
        Me.BlockImage36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage36.Location = New System.Drawing.Point(336, 266)
        Me.BlockImage36.Name = "BlockImage36"
        Me.BlockImage36.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage36.TabIndex = 35
        Me.BlockImage36.TabStop = False
        '
        'BlockImage35
        '
        Me.BlockImage35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage35.Location = New System.Drawing.Point(336, 220)
        Me.BlockImage35.Name = "BlockImage35"
        Me.BlockImage35.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage35.TabIndex = 34
        Me.BlockImage35.TabStop = False
        '
        'BlockImage34
        '
        Me.BlockImage34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage34.Location = New System.Drawing.Point(336, 174)
        Me.BlockImage34.Name = "BlockImage34"
        Me.BlockImage34.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage34.TabIndex = 33
        Me.BlockImage34.TabStop = False
        '
        'BlockImage33
        '
        Me.BlockImage33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage33.Location = New System.Drawing.Point(336, 128)
        Me.BlockImage33.Name = "BlockImage33"
        Me.BlockImage33.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage33.TabIndex = 32
        Me.BlockImage33.TabStop = False
        '
        'BlockImage32
        '
        Me.BlockImage32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage32.Location = New System.Drawing.Point(336, 82)
        Me.BlockImage32.Name = "BlockImage32"
        Me.BlockImage32.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage32.TabIndex = 31
        Me.BlockImage32.TabStop = False
        '
        'BlockImage31
        '
        Me.BlockImage31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage31.Location = New System.Drawing.Point(336, 36)
        Me.BlockImage31.Name = "BlockImage31"
        Me.BlockImage31.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage31.TabIndex = 30
        Me.BlockImage31.TabStop = False
        '
        'BlockImage30
        '
        Me.BlockImage30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage30.Location = New System.Drawing.Point(270, 266)
        Me.BlockImage30.Name = "BlockImage30"
        Me.BlockImage30.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage30.TabIndex = 29
        Me.BlockImage30.TabStop = False
        '
        'BlockImage29
        '
        Me.BlockImage29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage29.Location = New System.Drawing.Point(270, 220)
        Me.BlockImage29.Name = "BlockImage29"
        Me.BlockImage29.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage29.TabIndex = 28
        Me.BlockImage29.TabStop = False
        '
        'BlockImage28
        '
        Me.BlockImage28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage28.Location = New System.Drawing.Point(270, 174)
        Me.BlockImage28.Name = "BlockImage28"
        Me.BlockImage28.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage28.TabIndex = 27
        Me.BlockImage28.TabStop = False
        '
        'BlockImage27
        '
        Me.BlockImage27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage27.Location = New System.Drawing.Point(270, 128)
        Me.BlockImage27.Name = "BlockImage27"
        Me.BlockImage27.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage27.TabIndex = 26
        Me.BlockImage27.TabStop = False
        '
        'BlockImage26
        '
        Me.BlockImage26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage26.Location = New System.Drawing.Point(270, 82)
        Me.BlockImage26.Name = "BlockImage26"
        Me.BlockImage26.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage26.TabIndex = 25
        Me.BlockImage26.TabStop = False
        '
        'BlockImage25
        '
        Me.BlockImage25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage25.Location = New System.Drawing.Point(270, 36)
        Me.BlockImage25.Name = "BlockImage25"
        Me.BlockImage25.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage25.TabIndex = 24
        Me.BlockImage25.TabStop = False
        '
        'BlockImage24
        '
        Me.BlockImage24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage24.Location = New System.Drawing.Point(204, 266)
        Me.BlockImage24.Name = "BlockImage24"
        Me.BlockImage24.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage24.TabIndex = 23
        Me.BlockImage24.TabStop = False
        '
        'BlockImage23
        '
        Me.BlockImage23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage23.Location = New System.Drawing.Point(204, 220)
        Me.BlockImage23.Name = "BlockImage23"
        Me.BlockImage23.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage23.TabIndex = 22
        Me.BlockImage23.TabStop = False
        '
        'BlockImage22
        '
        Me.BlockImage22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage22.Location = New System.Drawing.Point(204, 174)
        Me.BlockImage22.Name = "BlockImage22"
        Me.BlockImage22.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage22.TabIndex = 21
        Me.BlockImage22.TabStop = False
        '
        'BlockImage21
        '
        Me.BlockImage21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage21.Location = New System.Drawing.Point(204, 128)
        Me.BlockImage21.Name = "BlockImage21"
        Me.BlockImage21.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage21.TabIndex = 20
        Me.BlockImage21.TabStop = False
        '
        'BlockImage20
        '
        Me.BlockImage20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage20.Location = New System.Drawing.Point(204, 82)
        Me.BlockImage20.Name = "BlockImage20"
        Me.BlockImage20.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage20.TabIndex = 19
        Me.BlockImage20.TabStop = False
        '
        'BlockImage19
        '
        Me.BlockImage19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage19.Location = New System.Drawing.Point(204, 36)
        Me.BlockImage19.Name = "BlockImage19"
        Me.BlockImage19.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage19.TabIndex = 18
        Me.BlockImage19.TabStop = False
        '
        'BlockImage18
        '
        Me.BlockImage18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage18.Location = New System.Drawing.Point(138, 266)
        Me.BlockImage18.Name = "BlockImage18"
        Me.BlockImage18.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage18.TabIndex = 17
        Me.BlockImage18.TabStop = False
        '
        'BlockImage17
        '
        Me.BlockImage17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage17.Location = New System.Drawing.Point(138, 220)
        Me.BlockImage17.Name = "BlockImage17"
        Me.BlockImage17.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage17.TabIndex = 16
        Me.BlockImage17.TabStop = False
        '
        'BlockImage16
        '
        Me.BlockImage16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage16.Location = New System.Drawing.Point(138, 174)
        Me.BlockImage16.Name = "BlockImage16"
        Me.BlockImage16.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage16.TabIndex = 15
        Me.BlockImage16.TabStop = False
        '
        'BlockImage15
        '
        Me.BlockImage15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage15.Location = New System.Drawing.Point(138, 128)
        Me.BlockImage15.Name = "BlockImage15"
        Me.BlockImage15.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage15.TabIndex = 14
        Me.BlockImage15.TabStop = False
        '
        'BlockImage14
        '
        Me.BlockImage14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage14.Location = New System.Drawing.Point(138, 82)
        Me.BlockImage14.Name = "BlockImage14"
        Me.BlockImage14.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage14.TabIndex = 13
        Me.BlockImage14.TabStop = False
        '
        'BlockImage13
        '
        Me.BlockImage13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage13.Location = New System.Drawing.Point(138, 36)
        Me.BlockImage13.Name = "BlockImage13"
        Me.BlockImage13.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage13.TabIndex = 12
        Me.BlockImage13.TabStop = False
        '
        'BlockImage12
        '
        Me.BlockImage12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage12.Location = New System.Drawing.Point(72, 266)
        Me.BlockImage12.Name = "BlockImage12"
        Me.BlockImage12.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage12.TabIndex = 11
        Me.BlockImage12.TabStop = False
        '
        'BlockImage11
        '
        Me.BlockImage11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage11.Location = New System.Drawing.Point(72, 220)
        Me.BlockImage11.Name = "BlockImage11"
        Me.BlockImage11.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage11.TabIndex = 10
        Me.BlockImage11.TabStop = False
        '
        'BlockImage10
        '
        Me.BlockImage10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage10.Location = New System.Drawing.Point(72, 174)
        Me.BlockImage10.Name = "BlockImage10"
        Me.BlockImage10.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage10.TabIndex = 9
        Me.BlockImage10.TabStop = False
        '
        'BlockImage9
        '
        Me.BlockImage9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage9.Location = New System.Drawing.Point(72, 128)
        Me.BlockImage9.Name = "BlockImage9"
        Me.BlockImage9.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage9.TabIndex = 8
        Me.BlockImage9.TabStop = False
        '
        'BlockImage8
        '
        Me.BlockImage8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage8.Location = New System.Drawing.Point(72, 82)
        Me.BlockImage8.Name = "BlockImage8"
        Me.BlockImage8.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage8.TabIndex = 7
        Me.BlockImage8.TabStop = False
        '
        'BlockImage7
        '
        Me.BlockImage7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage7.Location = New System.Drawing.Point(72, 36)
        Me.BlockImage7.Name = "BlockImage7"
        Me.BlockImage7.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage7.TabIndex = 6
        Me.BlockImage7.TabStop = False
        '
        'BlockImage6
        '
        Me.BlockImage6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage6.Location = New System.Drawing.Point(6, 266)
        Me.BlockImage6.Name = "BlockImage6"
        Me.BlockImage6.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage6.TabIndex = 5
        Me.BlockImage6.TabStop = False
        '
        'BlockImage5
        '
        Me.BlockImage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage5.Location = New System.Drawing.Point(6, 220)
        Me.BlockImage5.Name = "BlockImage5"
        Me.BlockImage5.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage5.TabIndex = 4
        Me.BlockImage5.TabStop = False
        '
        'BlockImage4
        '
        Me.BlockImage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage4.Location = New System.Drawing.Point(6, 174)
        Me.BlockImage4.Name = "BlockImage4"
        Me.BlockImage4.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage4.TabIndex = 3
        Me.BlockImage4.TabStop = False
        '
        'BlockImage3
        '
        Me.BlockImage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage3.Location = New System.Drawing.Point(6, 128)
        Me.BlockImage3.Name = "BlockImage3"
        Me.BlockImage3.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage3.TabIndex = 2
        Me.BlockImage3.TabStop = False
        '
        'BlockImage2
        '
        Me.BlockImage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage2.Location = New System.Drawing.Point(6, 82)
        Me.BlockImage2.Name = "BlockImage2"
        Me.BlockImage2.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage2.TabIndex = 1
        Me.BlockImage2.TabStop = False
        '
        'BlockImage1
        '
        Me.BlockImage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockImage1.Location = New System.Drawing.Point(6, 36)
        Me.BlockImage1.Name = "BlockImage1"
        Me.BlockImage1.Size = New System.Drawing.Size(60, 40)
        Me.BlockImage1.TabIndex = 0
        Me.BlockImage1.TabStop = False
        '
        'lbl_bloco
        '
        Me.lbl_bloco.AutoSize = True
        Me.lbl_bloco.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_bloco.ForeColor = System.Drawing.Color.Teal
        Me.lbl_bloco.Location = New System.Drawing.Point(7, 9)
        Me.lbl_bloco.Name = "lbl_bloco"
        Me.lbl_bloco.Size = New System.Drawing.Size(367, 13)
        Me.lbl_bloco.TabIndex = 41
        Me.lbl_bloco.Text = "Selecione um bloco clicando na imagem correspondente ao bloco desejado:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1:1", "1:2", "1:2.5", "1:5", "1:7.5", "1:10", "1:20", "1:25", "1:50", "1:75", "1:100", "1:125", "1:200", "1:500"})
        Me.ComboBox1.Location = New System.Drawing.Point(336, 312)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox1.TabIndex = 42
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(199, 314)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 16)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "Escala de plotagem"
        '
        'Blocos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(402, 385)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lbl_bloco)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_escala)
        Me.Controls.Add(Me.btn_help)
        Me.Controls.Add(Me.btn_cancelar)
        Me.Controls.Add(Me.btn_prosseguir)
        Me.Controls.Add(Me.BlockImage36)
        Me.Controls.Add(Me.BlockImage35)
        Me.Controls.Add(Me.BlockImage34)
        Me.Controls.Add(Me.BlockImage33)
        Me.Controls.Add(Me.BlockImage32)
        Me.Controls.Add(Me.BlockImage31)
        Me.Controls.Add(Me.BlockImage30)
        Me.Controls.Add(Me.BlockImage29)
        Me.Controls.Add(Me.BlockImage28)
        Me.Controls.Add(Me.BlockImage27)
        Me.Controls.Add(Me.BlockImage26)
        Me.Controls.Add(Me.BlockImage25)
        Me.Controls.Add(Me.BlockImage24)
        Me.Controls.Add(Me.BlockImage23)
        Me.Controls.Add(Me.BlockImage22)
        Me.Controls.Add(Me.BlockImage21)
        Me.Controls.Add(Me.BlockImage20)
        Me.Controls.Add(Me.BlockImage19)
        Me.Controls.Add(Me.BlockImage18)
        Me.Controls.Add(Me.BlockImage17)
        Me.Controls.Add(Me.BlockImage16)
        Me.Controls.Add(Me.BlockImage15)
        Me.Controls.Add(Me.BlockImage14)
        Me.Controls.Add(Me.BlockImage13)
        Me.Controls.Add(Me.BlockImage12)
        Me.Controls.Add(Me.BlockImage11)
        Me.Controls.Add(Me.BlockImage10)
        Me.Controls.Add(Me.BlockImage9)
        Me.Controls.Add(Me.BlockImage8)
        Me.Controls.Add(Me.BlockImage7)
        Me.Controls.Add(Me.BlockImage6)
        Me.Controls.Add(Me.BlockImage5)
        Me.Controls.Add(Me.BlockImage4)
        Me.Controls.Add(Me.BlockImage3)
        Me.Controls.Add(Me.BlockImage2)
        Me.Controls.Add(Me.BlockImage1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Blocos"
        Me.ShowIcon = False
        Me.Text = "Northwind Tools"
        Me.TopMost = True
        CType(Me.BlockImage36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlockImage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BlockImage1 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage2 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage3 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage4 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage5 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage6 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage12 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage11 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage10 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage9 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage8 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage7 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage18 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage17 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage16 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage15 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage14 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage13 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage24 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage23 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage22 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage21 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage20 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage19 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage30 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage29 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage28 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage27 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage26 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage25 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage36 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage35 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage34 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage33 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage32 As System.Windows.Forms.PictureBox
    Friend WithEvents BlockImage31 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_prosseguir As System.Windows.Forms.Button
    Friend WithEvents btn_cancelar As System.Windows.Forms.Button
    Friend WithEvents btn_help As System.Windows.Forms.Button
    Friend WithEvents txt_escala As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_bloco As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
