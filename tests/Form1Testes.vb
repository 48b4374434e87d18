Imports System.Reflection

' Cada teste abre um Form1 de verdade e clica nos seus controles, numa pasta temporária própria.
Public Class Form1Testes
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own randomly named folder under the temp path, so tests never
    ''' see each other's files.
    ''' </summary>
    Private ReadOnly pasta As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As New Form1()

    Public Sub New()
        ' Creating the "sub" folder also creates the test folder itself, and gives the subfolder
        ' tests a place for nested files.
        Directory.CreateDirectory(Path.Combine(pasta, "sub"))
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        ' The recursive delete needs the folder to exist, which is why the missing-folder test
        ' recreates it before ending.
        Directory.Delete(pasta, True)
    End Sub

    Private Sub CriarArquivos(ParamArray nomes As String())
        For Each nome In nomes
            File.WriteAllText(Path.Combine(pasta, nome), "")
        Next
    End Sub

    ''' <summary>
    ''' The Dialogos helper must exist before the action runs, because a modal dialog blocks the
    ''' action until its timer answers it; the returned list holds one "title: text" entry per
    ''' message box, in the order they appeared.
    ''' </summary>
    Private Function Clicar(acao As Action) As List(Of String)
        Using dialogos As New Dialogos()
            acao()
            Return dialogos.Caixas
        End Using
    End Function

    Private Sub Procurar()
        ' Presetting SelectedPath means the OK that Dialogos clicks picks the test folder, and a
        ' search with no message box at all is the expected outcome.
        form.FolderBrowserDialog1.SelectedPath = pasta
        Assert.Empty(Clicar(AddressOf form.BtnProcurar.PerformClick))
    End Sub

    Private Sub ClicarIncluirSubPastas()
        ' Invoking the protected OnClick through reflection dispatches to the checkbox's own
        ' override, so it acts like a user click, and a second call turns the option back off.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(form.ChkIncluirSubPastas, {EventArgs.Empty})
    End Sub

    Private Function Nomes(caminhos As IEnumerable(Of String)) As String()
        ' Only file names are compared, sorted ordinally, so "sub/c.txt" counts as "c.txt" and the
        ' order does not depend on culture or listing order.
        Return caminhos.Select(Function(f) Path.GetFileName(f)).OrderBy(Function(nome) nome, StringComparer.Ordinal).ToArray()
    End Function

    Private Function Listados() As String()
        Return Nomes(form.filesListBox.Items.Cast(Of ListViewItem)().Select(Function(item) item.Text))
    End Function

    Private Function NoDisco() As String()
        ' Only top-level files are read, so the renames are checked on disk directly.
        Return Nomes(Directory.GetFiles(pasta))
    End Function

    <Fact>
    Public Sub Procurar_lista_os_arquivos_da_pasta()
        CriarArquivos("a.txt", "b.txt", Path.Combine("sub", "c.txt"))

        Procurar()

        Assert.Equal(pasta, form.txt_caminho.Text)
        ' "c.txt" is missing because files in "sub" are listed only after the option is turned on.
        Assert.Equal({"a.txt", "b.txt"}, Listados())
        Assert.Equal("2", form.lbl_totalArquivos.Text)
    End Sub

    <Fact>
    Public Sub IncluirSubPastas_lista_e_deixa_de_listar_as_subpastas()
        CriarArquivos("a.txt", Path.Combine("sub", "c.txt"))
        Procurar()

        ClicarIncluirSubPastas()
        Assert.Equal({"a.txt", "c.txt"}, Listados())
        Assert.Equal("2", form.lbl_totalArquivos.Text)

        ClicarIncluirSubPastas()
        Assert.Equal({"a.txt"}, Listados())

        ' Pasta que sumiu: a listagem avisa com "Erro!" e fica vazia.
        Directory.Delete(pasta, True)
        ' With the folder gone, toggling the option makes the listing fail and show exactly one
        ' box.
        Dim caixas = Clicar(AddressOf ClicarIncluirSubPastas)
        Directory.CreateDirectory(pasta)
        Assert.StartsWith("Erro!: ", Assert.Single(caixas))
        Assert.Empty(Listados())
    End Sub

    <Fact>
    Public Sub Renomear_aplica_pares_e_opcoes_em_ordem()
        CriarArquivos("Ação Final.txt", "q Q.DOC", "teste.md")
        Procurar()
        ' "q"→"w" e depois "w"→"k"; "Q" não casa; um par com um lado vazio é ignorado.
        form.txt_de1.Text = "q" : form.txt_para1.Text = "w"
        form.txt_de2.Text = "w" : form.txt_para2.Text = "k"
        form.txt_de3.Text = "t" : form.txt_para3.Text = ""
        form.txt_de4.Text = "" : form.txt_para4.Text = "z"

        Dim caixas = Clicar(AddressOf form.BtnRenomear.PerformClick)

        Assert.Equal({"Sucesso: Arquivos renomeados com sucesso!"}, caixas)
        ' Worked trace: "q Q.DOC" becomes "w Q.DOC", then "k Q.DOC", then "k-q.DOC"; the name is
        ' lowercased and its space hyphenated, while the extension keeps its case, and "Ação
        ' Final" loses its accent the same way.
        Dim esperados = {"acao-final.txt", "k-q.DOC", "teste.md"}
        Assert.Equal(esperados, NoDisco())
        Assert.Equal(esperados, Listados())
    End Sub

    <Fact>
    Public Sub Renomear_sem_pasta_ou_com_nome_que_ja_existe_avisa()
        ' "a b.txt" would be renamed to "a-b.txt", which already exists, so the rename must fail.
        CriarArquivos("a b.txt", "a-b.txt")

        Assert.Equal({"Aviso!: Selecione uma pasta!"}, Clicar(AddressOf form.BtnRenomear.PerformClick))

        Procurar()
        Dim caixas = Clicar(AddressOf form.BtnRenomear.PerformClick)
        Assert.StartsWith("Erro: Erro, verifique os caracteres digitados!", caixas.First())
        ' After the failed rename, both files are still there under their old names.
        Assert.Equal({"a b.txt", "a-b.txt"}, NoDisco())
    End Sub

    <Fact>
    Public Sub Limpar_esvazia_os_campos_de_e_para()
        Dim campos = {form.txt_de1, form.txt_de2, form.txt_de3, form.txt_de4, form.txt_de5,
                      form.txt_para1, form.txt_para2, form.txt_para3, form.txt_para4, form.txt_para5}
        For Each campo In campos
            campo.Text = "x"
        Next

        form.BtnLimpar.PerformClick()

        Assert.All(campos, Sub(campo) Assert.Equal("", campo.Text))
    End Sub

    <Fact>
    Public Sub Sobre_mostra_a_versao()
        Dim caixas = Clicar(AddressOf form.BtnSobre.PerformClick)

        ' Assert.Single also checks that exactly one box appeared.
        Assert.Contains("Versão 1.0", Assert.Single(caixas))
        Assert.StartsWith("Sobre: ", caixas(0))
    End Sub
End Class
