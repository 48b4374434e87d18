Public Class Form1

    Private Sub ListFiles(folderPath As String)
        Try
            filesListBox.Items.Clear()
            Dim modo As FileIO.SearchOption = FileIO.SearchOption.SearchTopLevelOnly
            If ChkIncluirSubPastas.Checked = True Then
                modo = FileIO.SearchOption.SearchAllSubDirectories
            End If
            For Each foundFile In My.Computer.FileSystem.GetFiles(
            folderPath, modo, "*.*")
                'listar o arquivos na pasta
                filesListBox.Items.Add(foundFile)
            Next
            'mostrar no label total de arquivos encontrados
            lbl_totalArquivos.Text = filesListBox.Items.Count
        Catch ex As Exception
            ' A failure anywhere in the tree aborts the whole listing and leaves the list cleared.
            MessageBox.Show(ex.Message & vbNewLine & vbNewLine &
                           "Em caso de erro de permissão, mude o local da pasta desejada para um local que não contenha subpastas do sistema.", "Erro!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LimparCampos()
        Dim campos As TextBox() = {txt_de1, txt_de2, txt_de3, txt_de4, txt_de5, txt_para1, txt_para2, txt_para3, txt_para4, txt_para5}

        For Each txtbox In campos
            txtbox.Clear()
        Next

        txt_de1.Focus()

    End Sub

    Private Sub Sobre()
        MessageBox.Show("Desenvolvido por Fulano de Tal, Abril/2018." & vbNewLine &
                               "Versão 1.0", "Sobre", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Remove acentos de uma palavra: [tirar os acentos de nomes] 
    ''' </summary>
    Private Function RemoverAcentos(texto As String) As String
        ' Each character maps to the one at the same index in caracSemAcento. Both strings must
        ' stay the same length (57).
        Dim caracComAcento As Char() = "àáâãäåèéêëìíîïðñòóôõöøùúûüýÿÀÁÂÃÄÅÈÉÊËÌÍÎÏÐÑÒÓÔÕÖØÙÚÛÜÝçÇ".ToCharArray()
        Dim caracSemAcento As Char() = "aaaaaaeeeeiiiidnoooooouuuuyyAAAAAAEEEEIIIIDNOOOOOOUUUUYcC".ToCharArray()

        For i = 0 To caracComAcento.Length - 1
            texto = texto.Replace(caracComAcento(i), caracSemAcento(i))
        Next

        Return texto

    End Function


    Private Sub BtnProcurar_Click(sender As Object, e As EventArgs) Handles BtnProcurar.Click
        '[procurar pasta]
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            ListFiles(FolderBrowserDialog1.SelectedPath)
            txt_caminho.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '[definir pasta padrao - Área de trabalho]
        FolderBrowserDialog1.SelectedPath = My.Computer.FileSystem.SpecialDirectories.Desktop
    End Sub

    Private Sub BtnRenomear_Click(sender As Object, e As EventArgs) Handles BtnRenomear.Click
        ' txt_caminho is disabled and filled only after browsing, so being empty means no folder
        ' was picked. The Desktop default does not count.
        If Not (txt_caminho.Text.Equals(String.Empty)) Then '[testar se existi algum caminho de pasta selecionado]
            Try

                Dim dados(4) As String
                dados(0) = txt_de1.Text
                dados(1) = txt_de2.Text
                dados(2) = txt_de3.Text
                dados(3) = txt_de4.Text
                dados(4) = txt_de5.Text

                Dim dadosNovos(4) As String
                dadosNovos(0) = txt_para1.Text
                dadosNovos(1) = txt_para2.Text
                dadosNovos(2) = txt_para3.Text
                dadosNovos(3) = txt_para4.Text
                dadosNovos(4) = txt_para5.Text

                ' Renames the paths in the list, not a fresh scan. The list must match the folder.
                For nmArquivos = 0 To filesListBox.Items.Count - 1
                    '[separar nome do arquivo e extensão]
                    Dim filename As String = IO.Path.GetFileNameWithoutExtension(filesListBox.Items(nmArquivos).Text)
                    Dim extensao As String = IO.Path.GetExtension(filesListBox.Items(nmArquivos).Text)
                    '[separar nome do arquivo sem extensão do path]
                    Dim nmFileOrigem As String = filename
                    Dim filePath As String = IO.Path.GetDirectoryName(filesListBox.Items(nmArquivos).Text)

                    ' Pairs run in order, so each one sees the output of the earlier ones. For
                    ' example, "a"→"b" then "b"→"c" turns "a" into "c". Matching is
                    ' case-sensitive.
                    For j = 0 To 4 '[trocar caracteres selecionados]
                        ' A pair is skipped when either side is empty, so a pair can never delete
                        ' text.
                        If Not (String.IsNullOrEmpty(dados(j)) Or String.IsNullOrEmpty(dadosNovos(j))) Then
                            nmFileOrigem = nmFileOrigem.Replace(dados(j), dadosNovos(j))
                        End If
                    Next


                    ' The order is pairs, then accents, then hyphens, then lowercase. For example,
                    ' "Ação Final" becomes "Acao Final", then "Acao-Final", then "acao-final".
                    If ChkLimparAcentuacao.Checked = True Then
                        nmFileOrigem = RemoverAcentos(nmFileOrigem) '[remov. acento]
                    End If

                    If ChkEspacoPorHifen.Checked = True Then
                        nmFileOrigem = nmFileOrigem.Replace(" ", "-") '[alterar caracter espaço por hífen]
                    End If

                    If ChkConverterMinusculo.Checked = True Then
                        nmFileOrigem = nmFileOrigem.ToLower()
                    End If

                    '[testar se nome foi alterado]
                    If Not (filename = nmFileOrigem) Then
                        nmFileOrigem &= extensao
                        ' An exception stops the loop. Files already moved stay renamed, and the
                        ' Catch refreshes the list.
                        IO.File.Move(filesListBox.Items(nmArquivos).Text,
                           filePath & "\" & nmFileOrigem)
                    End If

                Next
                '[atualizar a lista de arquivos]
                ListFiles(FolderBrowserDialog1.SelectedPath)

                '[mensagem de sucesso ao renomear]
                MessageBox.Show("Arquivos renomeados com sucesso!", "Sucesso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                '[mensagem de erro ao renomear]
                MessageBox.Show("Erro, verifique os caracteres digitados!" & vbNewLine &
                                "Caracteres não permitidos em nomes de arquivos \ / : * ? " & """" & " < > |", "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
                MessageBox.Show(ex.Message)
                '[atualizar a lista de arquivos]
                ListFiles(FolderBrowserDialog1.SelectedPath)
            End Try

        Else
            MessageBox.Show("Selecione uma pasta!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If


    End Sub

    Private Sub BtnLimpar_Click(sender As Object, e As EventArgs) Handles BtnLimpar.Click
        LimparCampos()
    End Sub

    Private Sub Form1_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick
        Sobre()
    End Sub


    Private Sub BtnSobre_Click(sender As Object, e As EventArgs) Handles BtnSobre.Click
        Sobre()
    End Sub

    Private Sub ChkIncluirSubPastas_Click(sender As Object, e As EventArgs) Handles ChkIncluirSubPastas.Click
        '[atualizar dados após checkbox de subpastas]
        If Not (String.IsNullOrEmpty(txt_caminho.Text)) Then
            ' Re-reads the last chosen folder using the new subfolder setting.
            ListFiles(FolderBrowserDialog1.SelectedPath)
        End If
    End Sub
End Class
