<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.filesListBox = New System.Windows.Forms.ListView()
        Me.BtnProcurar = New System.Windows.Forms.Button()
        Me.BtnRenomear = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BtnLimpar = New System.Windows.Forms.Button()
        Me.txt_para5 = New System.Windows.Forms.TextBox()
        Me.txt_para4 = New System.Windows.Forms.TextBox()
        Me.txt_para3 = New System.Windows.Forms.TextBox()
        Me.txt_para2 = New System.Windows.Forms.TextBox()
        Me.txt_para1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_de5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_de4 = New System.Windows.Forms.TextBox()
        Me.txt_de3 = New System.Windows.Forms.TextBox()
        Me.txt_de2 = New System.Windows.Forms.TextBox()
        Me.txt_de1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_caminho = New System.Windows.Forms.TextBox()
        Me.lbl_totalArquivos = New System.Windows.Forms.Label()
        Me.BtnSobre = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ChkIncluirSubPastas = New System.Windows.Forms.CheckBox()
        Me.ChkConverterMinusculo = New System.Windows.Forms.CheckBox()
        Me.ChkEspacoPorHifen = New System.Windows.Forms.CheckBox()
        Me.ChkLimparAcentuacao = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'filesListBox
        '
        Me.filesListBox.Location = New System.Drawing.Point(9, 311)
        Me.filesListBox.Name = "filesListBox"
        Me.filesListBox.Size = New System.Drawing.Size(537, 131)
        Me.filesListBox.TabIndex = 0
        Me.filesListBox.UseCompatibleStateImageBehavior = False
        Me.filesListBox.View = System.Windows.Forms.View.List
        '
        'BtnProcurar
        '
        Me.BtnProcurar.Location = New System.Drawing.Point(502, 21)
        Me.BtnProcurar.Name = "BtnProcurar"
        Me.BtnProcurar.Size = New System.Drawing.Size(44, 23)
        Me.BtnProcurar.TabIndex = 2
        Me.BtnProcurar.Text = "..."
        Me.BtnProcurar.UseVisualStyleBackColor = True
        '
        'BtnRenomear
        '
        Me.BtnRenomear.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnRenomear.Location = New System.Drawing.Point(426, 28)
        Me.BtnRenomear.Name = "BtnRenomear"
        Me.BtnRenomear.Size = New System.Drawing.Size(90, 27)
        Me.BtnRenomear.TabIndex = 3
        Me.BtnRenomear.Text = "Renomear"
        Me.BtnRenomear.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 295)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Arquivo(s) encontrado(s):"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.BtnLimpar)
        Me.GroupBox1.Controls.Add(Me.txt_para5)
        Me.GroupBox1.Controls.Add(Me.txt_para4)
        Me.GroupBox1.Controls.Add(Me.txt_para3)
        Me.GroupBox1.Controls.Add(Me.txt_para2)
        Me.GroupBox1.Controls.Add(Me.BtnRenomear)
        Me.GroupBox1.Controls.Add(Me.txt_para1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txt_de5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txt_de4)
        Me.GroupBox1.Controls.Add(Me.txt_de3)
        Me.GroupBox1.Controls.Add(Me.txt_de2)
        Me.GroupBox1.Controls.Add(Me.txt_de1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(537, 167)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Alterar caracteres nos nomes dos arquivos"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.renaming_file_rename_document_37141
        Me.PictureBox1.Location = New System.Drawing.Point(448, 99)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'BtnLimpar
        '
        Me.BtnLimpar.Location = New System.Drawing.Point(426, 61)
        Me.BtnLimpar.Name = "BtnLimpar"
        Me.BtnLimpar.Size = New System.Drawing.Size(90, 23)
        Me.BtnLimpar.TabIndex = 15
        Me.BtnLimpar.Text = "Limpar"
        Me.BtnLimpar.UseVisualStyleBackColor = True
        '
        'txt_para5
        '
        Me.txt_para5.Location = New System.Drawing.Point(257, 133)
        Me.txt_para5.Name = "txt_para5"
        Me.txt_para5.Size = New System.Drawing.Size(100, 20)
        Me.txt_para5.TabIndex = 14
        '
        'txt_para4
        '
        Me.txt_para4.Location = New System.Drawing.Point(257, 106)
        Me.txt_para4.Name = "txt_para4"
        Me.txt_para4.Size = New System.Drawing.Size(100, 20)
        Me.txt_para4.TabIndex = 12
        '
        'txt_para3
        '
        Me.txt_para3.Location = New System.Drawing.Point(257, 80)
        Me.txt_para3.Name = "txt_para3"
        Me.txt_para3.Size = New System.Drawing.Size(100, 20)
        Me.txt_para3.TabIndex = 10
        '
        'txt_para2
        '
        Me.txt_para2.Location = New System.Drawing.Point(257, 54)
        Me.txt_para2.Name = "txt_para2"
        Me.txt_para2.Size = New System.Drawing.Size(100, 20)
        Me.txt_para2.TabIndex = 8
        '
        'txt_para1
        '
        Me.txt_para1.Location = New System.Drawing.Point(257, 28)
        Me.txt_para1.Name = "txt_para1"
        Me.txt_para1.Size = New System.Drawing.Size(100, 20)
        Me.txt_para1.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(219, 132)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Para:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(219, 109)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Para:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(219, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 13)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Para:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(219, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Para:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(219, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Para:"
        '
        'txt_de5
        '
        Me.txt_de5.Location = New System.Drawing.Point(64, 133)
        Me.txt_de5.Name = "txt_de5"
        Me.txt_de5.Size = New System.Drawing.Size(100, 20)
        Me.txt_de5.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(34, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "De:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(34, 113)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "De:"
        '
        'txt_de4
        '
        Me.txt_de4.Location = New System.Drawing.Point(64, 106)
        Me.txt_de4.Name = "txt_de4"
        Me.txt_de4.Size = New System.Drawing.Size(100, 20)
        Me.txt_de4.TabIndex = 11
        '
        'txt_de3
        '
        Me.txt_de3.Location = New System.Drawing.Point(64, 82)
        Me.txt_de3.Name = "txt_de3"
        Me.txt_de3.Size = New System.Drawing.Size(100, 20)
        Me.txt_de3.TabIndex = 9
        '
        'txt_de2
        '
        Me.txt_de2.Location = New System.Drawing.Point(64, 54)
        Me.txt_de2.Name = "txt_de2"
        Me.txt_de2.Size = New System.Drawing.Size(100, 20)
        Me.txt_de2.TabIndex = 7
        '
        'txt_de1
        '
        Me.txt_de1.Location = New System.Drawing.Point(64, 28)
        Me.txt_de1.Name = "txt_de1"
        Me.txt_de1.Size = New System.Drawing.Size(100, 20)
        Me.txt_de1.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(34, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "De:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(34, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "De:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(34, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "De:"
        '
        'txt_caminho
        '
        Me.txt_caminho.Enabled = False
        Me.txt_caminho.Location = New System.Drawing.Point(12, 23)
        Me.txt_caminho.Name = "txt_caminho"
        Me.txt_caminho.Size = New System.Drawing.Size(484, 20)
        Me.txt_caminho.TabIndex = 1
        '
        'lbl_totalArquivos
        '
        Me.lbl_totalArquivos.AutoSize = True
        Me.lbl_totalArquivos.Location = New System.Drawing.Point(128, 295)
        Me.lbl_totalArquivos.Name = "lbl_totalArquivos"
        Me.lbl_totalArquivos.Size = New System.Drawing.Size(13, 13)
        Me.lbl_totalArquivos.TabIndex = 6
        Me.lbl_totalArquivos.Text = "0"
        '
        'BtnSobre
        '
        Me.BtnSobre.FlatAppearance.BorderSize = 0
        Me.BtnSobre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSobre.Font = New System.Drawing.Font("Franklin Gothic Medium", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSobre.Location = New System.Drawing.Point(525, 0)
        Me.BtnSobre.Name = "BtnSobre"
        Me.BtnSobre.Size = New System.Drawing.Size(20, 22)
        Me.BtnSobre.TabIndex = 8
        Me.BtnSobre.Text = "?"
        Me.BtnSobre.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ChkIncluirSubPastas)
        Me.GroupBox2.Controls.Add(Me.ChkConverterMinusculo)
        Me.GroupBox2.Controls.Add(Me.ChkEspacoPorHifen)
        Me.GroupBox2.Controls.Add(Me.ChkLimparAcentuacao)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 220)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(536, 72)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Opções"
        '
        'ChkIncluirSubPastas
        '
        Me.ChkIncluirSubPastas.AutoSize = True
        Me.ChkIncluirSubPastas.Location = New System.Drawing.Point(257, 44)
        Me.ChkIncluirSubPastas.Name = "ChkIncluirSubPastas"
        Me.ChkIncluirSubPastas.Size = New System.Drawing.Size(111, 17)
        Me.ChkIncluirSubPastas.TabIndex = 3
        Me.ChkIncluirSubPastas.Text = "Incluir subpasta(s)"
        Me.ChkIncluirSubPastas.UseVisualStyleBackColor = True
        '
        'ChkConverterMinusculo
        '
        Me.ChkConverterMinusculo.AutoSize = True
        Me.ChkConverterMinusculo.Checked = True
        Me.ChkConverterMinusculo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkConverterMinusculo.Location = New System.Drawing.Point(7, 21)
        Me.ChkConverterMinusculo.Name = "ChkConverterMinusculo"
        Me.ChkConverterMinusculo.Size = New System.Drawing.Size(170, 17)
        Me.ChkConverterMinusculo.TabIndex = 0
        Me.ChkConverterMinusculo.Text = "Converter tudo para minúsculo"
        Me.ChkConverterMinusculo.UseVisualStyleBackColor = True
        '
        'ChkEspacoPorHifen
        '
        Me.ChkEspacoPorHifen.AutoSize = True
        Me.ChkEspacoPorHifen.Checked = True
        Me.ChkEspacoPorHifen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkEspacoPorHifen.Location = New System.Drawing.Point(7, 44)
        Me.ChkEspacoPorHifen.Name = "ChkEspacoPorHifen"
        Me.ChkEspacoPorHifen.Size = New System.Drawing.Size(153, 17)
        Me.ChkEspacoPorHifen.TabIndex = 1
        Me.ChkEspacoPorHifen.Text = "Substituir espaço por hífen"
        Me.ChkEspacoPorHifen.UseVisualStyleBackColor = True
        '
        'ChkLimparAcentuacao
        '
        Me.ChkLimparAcentuacao.AutoSize = True
        Me.ChkLimparAcentuacao.Checked = True
        Me.ChkLimparAcentuacao.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkLimparAcentuacao.Location = New System.Drawing.Point(257, 19)
        Me.ChkLimparAcentuacao.Name = "ChkLimparAcentuacao"
        Me.ChkLimparAcentuacao.Size = New System.Drawing.Size(117, 17)
        Me.ChkLimparAcentuacao.TabIndex = 2
        Me.ChkLimparAcentuacao.Text = "Limpar acentuação"
        Me.ChkLimparAcentuacao.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 450)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.BtnSobre)
        Me.Controls.Add(Me.lbl_totalArquivos)
        Me.Controls.Add(Me.txt_caminho)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnProcurar)
        Me.Controls.Add(Me.filesListBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Renomear arquivos"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents filesListBox As System.Windows.Forms.ListView
    Friend WithEvents BtnProcurar As System.Windows.Forms.Button
    Friend WithEvents BtnRenomear As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_de4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_de3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_de2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_de1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_de5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_para5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_para4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_para3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_para2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_para1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt_caminho As System.Windows.Forms.TextBox
    Friend WithEvents lbl_totalArquivos As System.Windows.Forms.Label
    Friend WithEvents BtnLimpar As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnSobre As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkConverterMinusculo As System.Windows.Forms.CheckBox
    Friend WithEvents ChkEspacoPorHifen As System.Windows.Forms.CheckBox
    Friend WithEvents ChkLimparAcentuacao As System.Windows.Forms.CheckBox
    Friend WithEvents ChkIncluirSubPastas As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
