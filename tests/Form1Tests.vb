' Under Mono, forms driven from two test classes at once crash the test host.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the real Form1 as a user would: types into the boxes, presses Gerar Array, then a button.
Public Class Form1Tests
    ''' <summary>
    ''' Index 5 holds 8, the last value is 21 and the last even one is 8; 12 appears twice, so set
    ''' operations must drop the duplicate.
    ''' </summary>
    Const Numeros As String = "5, 12, 3, 12, 4, 8, 7, 21"
    ''' <summary>
    ''' Names are split over two lines with commas and semicolons, and "Ana" repeats, so Distinct
    ''' has a duplicate to drop.
    ''' </summary>
    Const Nomes As String = "Zeca, Ana, Bruno" & vbCrLf & "Ana; Carla, Bia"

    ''' <summary>
    ''' These are the buttons that pressing Gerar Array should enable.
    ''' </summary>
    Private Shared ReadOnly Operadores As String() =
        {"btnThenBy", "btnAny", "btnConcat", "btnCast", "btnDistinct", "btnElementAt", "btnRepeat", "btnLast", "btnExcept"}

    Private Shared Function Achar(form As Form, nome As String) As Control
        ' Searches nested containers too; indexing the first match throws if no control has that
        ' name.
        Return form.Controls.Find(nome, True)(0)
    End Function

    Private Shared Function NovoForm(numeros As String) As Form1
        Dim form As New Form1()
        ' The form is shown first because PerformClick only raises Click on a control that can be
        ' selected, which needs it visible.
        form.Show()
        Achar(form, "txtNumeros").Text = numeros
        Achar(form, "txtNomes").Text = Nomes
        CType(Achar(form, "btnGerarArrayNumeros"), Button).PerformClick()
        Return form
    End Function

    ' Presses the button and checks that the list opens with its Tag and a blank line; returns the rest.
    Private Shared Function Resultado(nomeBotao As String) As String()
        Using form = NovoForm(Numeros)
            Dim botao = CType(Achar(form, nomeBotao), Button)
            botao.PerformClick()
            ' Turns the ListBox items into their display strings so they can be compared with
            ' string arrays.
            Dim itens = CType(Achar(form, "lbResultado"), ListBox).Items.Cast(Of Object)().Select(Function(i) i.ToString()).ToArray()
            Assert.Equal(botao.Tag.ToString(), itens(0))
            Assert.Equal("", itens(1))
            Return itens.Skip(2).ToArray()
        End Using
    End Function

    ' Runs the action, closing each message box it opens; returns how many were closed.
    Private Shared Function FecharMensagens(acao As Action) As Integer
        Dim fechados As Integer = 0
        ' A Windows Forms timer ticks on the UI thread, so it still fires while a modal message
        ' box is pumping messages inside the action.
        Dim fechador As New Timer With {.Interval = 200}
        AddHandler fechador.Tick, Sub()
                                      ' Every open form other than Form1 counts as a message box;
                                      ' the list is copied to an array because closing forms
                                      ' changes OpenForms.
                                      For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x IsNot Form1).ToArray()
                                          f.Close()
                                          fechados += 1
                                      Next
                                  End Sub
        fechador.Start()
        Try
            acao()
        Finally
            ' Stopped in Finally so the timer can't close forms in a later test, even when the
            ' action throws.
            fechador.Stop()
        End Try
        Return fechados
    End Function

    ' Presses the button on numbers it can't use: one message, and the list keeps only the Tag and the blank line.
    Private Shared Sub MostraMensagemSemResultado(nomeBotao As String, numeros As String)
        Using form = NovoForm(numeros)
            ' Exactly one message is expected per bad press.
            Assert.Equal(1, FecharMensagens(AddressOf CType(Achar(form, nomeBotao), Button).PerformClick))
            Assert.Equal(2, CType(Achar(form, "lbResultado"), ListBox).Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub GerarArrayHabilitaOperadores()
        Using form = NovoForm(Numeros)
            Assert.False(Achar(form, "btnGerarArrayNumeros").Enabled)
            Assert.All(Operadores, Sub(nome) Assert.True(Achar(form, nome).Enabled, nome))
        End Using
    End Sub

    <Fact>
    Public Sub GerarArrayComNumeroInvalidoMostraMensagem()
        Dim form As Form1 = Nothing
        ' The form is assigned inside the action because the message appears during NovoForm's
        ' Gerar Array click and must be closed first.
        Assert.Equal(1, FecharMensagens(Sub() form = NovoForm("12, 3x")))
        Using form
            Assert.True(Achar(form, "btnGerarArrayNumeros").Enabled)
            Assert.All(Operadores, Sub(nome) Assert.False(Achar(form, nome).Enabled, nome))
        End Using
    End Sub

    <Fact>
    Public Sub ThenByOrdenaPorComprimentoDepoisPorNome()
        ' Lengths 3, 4, 5 give Ana, Ana, Bia, then Zeca, then Bruno, Carla, alphabetical within
        ' each length.
        Assert.Equal({"Ana", "Ana", "Bia", "Zeca", "Bruno", "Carla"}, Resultado("btnThenBy"))
    End Sub

    <Fact>
    Public Sub AnyProcuraDezEJose()
        Assert.Equal({"False", "True"}, Resultado("btnAny"))
    End Sub

    <Fact>
    Public Sub ConcatJuntaAsDuasSequencias()
        Assert.Equal({"5", "12", "3", "12", "4", "8", "7", "21", "555", "666", "777", "888", "999"}, Resultado("btnConcat"))
    End Sub

    <Fact>
    Public Sub CastMostraAsQuatroFrutas()
        Assert.Equal({"Laranja, Manga, Abacate, Banana, "}, Resultado("btnCast"))
    End Sub

    <Fact>
    Public Sub DistinctEliminaNomesRepetidos()
        ' The second "Ana" is dropped and first-occurrence order is kept.
        Assert.Equal({"Zeca", "Ana", "Bruno", "Carla", "Bia"}, Resultado("btnDistinct"))
    End Sub

    <Fact>
    Public Sub ElementAtMostraOSextoNumero()
        Assert.Equal({"O elemento no índice 5 é  :  8"}, Resultado("btnElementAt"))
        ' "3, 5, 7" has no index 5.
        MostraMensagemSemResultado("btnElementAt", "3, 5, 7")
    End Sub

    <Fact>
    Public Sub RepeatRepeteSeteSeisVezes()
        Assert.Equal(Enumerable.Repeat("7 ", 6).ToArray(), Resultado("btnRepeat"))
    End Sub

    <Fact>
    Public Sub LastMostraUltimoEUltimoPar()
        Assert.Equal({"Último número : 21", "Último número par : 8"}, Resultado("btnLast"))
        ' "3, 5, 7" has no even number.
        MostraMensagemSemResultado("btnLast", "3, 5, 7")
    End Sub

    <Fact>
    Public Sub ExceptMostraAsDiferencasNosDoisSentidos()
        ' 12 and 21 aren't in 3 to 8, with 12 listed once; 6 is the only value of sequencia2
        ' missing from the numbers.
        Assert.Equal({"sequencia2 = 3, 4, 5, 6, 7, 8", "Não estão na sequencia2 -----------------", "12", "21",
                      "Não estão em numeros -----------------", "6"}, Resultado("btnExcept"))
    End Sub
End Class
