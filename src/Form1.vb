''' <summary>
''' Splits the names and numbers typed into two text boxes into class-level arrays, then lets each
''' button run one LINQ operator and list its result in lbResultado. btnGerarArrayNumeros must
''' succeed first, because it fills nomes and numeros and enables the buttons inside the form's
''' TableLayoutPanels. Each handler starts with ajeitaListBox, which clears the list and writes the
''' clicked button's Tag as a heading followed by a blank line. Some handlers use fixed local arrays
''' instead of the parsed input.
''' </summary>
Public Class Form1
    Dim numerosString As String()
    ''' <summary>
    ''' Parsed from numerosString and read by the Concat, ElementAt, Last and Except handlers.
    ''' </summary>
    Dim numeros As Integer()
    Dim nomes As String()

    Private Sub btnGerarArrayNumeros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGerarArrayNumeros.Click
        ' Any of these characters, line breaks included, separates entries, so "3.5" yields the
        ' two numbers 3 and 5; RemoveEmptyEntries drops the blanks between adjacent delimiters, so
        ' "1, 2" gives two tokens, not three.
        Dim delimiters As String() = {",", ".", "!", "?", ";", ":", " ", vbCr, vbLf}

        Try
            nomes = txtNomes.Text.Split(delimiters, StringSplitOptions.RemoveEmptyEntries)
            numerosString = txtNumeros.Text.Split(delimiters, StringSplitOptions.RemoveEmptyEntries)
            ' Int32.Parse throws on a token such as "abc" or one beyond Int32 range; the catch
            ' then shows the message and skips the next two lines, although nomes and
            ' numerosString have already been replaced.
            numeros = Array.ConvertAll(Of String, Integer)(numerosString, Function(str) Int32.Parse(str))
            HabilitaControlesButton()
            btnGerarArrayNumeros.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub HabilitaControlesButton()
        ' Looks only one level into TableLayoutPanels placed directly on the form; buttons
        ' elsewhere or nested deeper keep their state.
        For Each c As Control In Me.Controls
            If TypeOf c Is TableLayoutPanel Then
                For Each ctrl As Control In c.Controls
                    If TypeOf ctrl Is Button Then
                        ctrl.Enabled = True
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub ajeitaListBox(ByVal ctrl As Button)
        lbResultado.Items.Clear()
        lbResultado.Items.Add(ctrl.Tag)
        lbResultado.Items.Add("")
    End Sub

#Region "Operadores de Classificação"

    Private Sub btnThenBy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThenBy.Click
        ajeitaListBox(btnThenBy)
        'classificação ascendente  --> nomes por comprimento 
        'depois classificar por ordem alfabética crescente 
        Dim nomesquery = nomes.OrderBy(Function(nome) nome.Length) _
                                       .ThenBy(Function(nome) nome)

        ' Shorter names come first and equal lengths fall back to alphabetical order, so Pedro,
        ' Bia, Ana lists as Ana, Bia, Pedro.
        For Each s As String In nomesquery
            lbResultado.Items.Add(s)
        Next

    End Sub

#End Region

#Region "Restrição"

    Private Sub btnAny_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAny.Click
        ajeitaListBox(btnAny)
        'Any retorna True se a seqüência contém um elemento que satisfaz uma condição
        Dim numeros As Integer() = {2, 3, 4, 5, 6, 7, 8}
        ' These locals shadow the class fields; no element equals 10, so this is False, while the
        ' case-sensitive match on "Jose" below gives True.
        Dim numeros10 As Boolean = numeros.Any(Function(n) n = 10)
        'Verifica se existe a palavra Jose na lista de nomes
        Dim nomes As String() = {"Paulo", "Jose", "Carlos", "Pedro", "Maria", "Lanvevio"}
        Dim possui_jose As Boolean = nomes.Any(Function(n) n = "Jose")

        lbResultado.Items.Add(numeros10)
        lbResultado.Items.Add(possui_jose)

    End Sub

#End Region

#Region "Conjuntos"

    Private Sub btnConcat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConcat.Click
        ajeitaListBox(btnConcat)

        Dim numeros2 As Integer() = {555, 666, 777, 888, 999}
        ' Appends numeros2 after numeros, keeping order and duplicates, so {1, 1} becomes 1, 1,
        ' 555, 666, 777, 888, 999.
        Dim numerosTODOS = numeros.Concat(numeros2)

        For Each n As Integer In numerosTODOS
            lbResultado.Items.Add(n)
        Next
    End Sub
#End Region

#Region "Conversão"
    Private Sub btnCast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCast.Click
        ajeitaListBox(btnCast)
        Dim frutas As New ArrayList
        frutas.Add("Laranja")
        frutas.Add("Manga")
        frutas.Add("Abacate")
        frutas.Add("Banana")

        ' Giving the range variable the type String casts each ArrayList item, so any non-string
        ' item would throw InvalidCastException.
        Dim frutasConvertidas = From fruta As String In frutas _
                                Select fruta

        Dim sbFrutas As New Text.StringBuilder

        For Each item As String In frutasConvertidas
            sbFrutas.Append(item & ", ")
        Next

        ' The StringBuilder itself is added, so the list shows its text, ending with a trailing ",
        ' ".
        lbResultado.Items.Add(sbFrutas)
    End Sub

#End Region

#Region "Elementos "
    Private Sub btnDistinct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDistinct.Click
        ajeitaListBox(btnDistinct)
        ' elimina a duplicidade de nomes 
        Dim nomesDistinct = nomes.Distinct

        ' Distinct keeps the first occurrence in input order and compares case-sensitively, so
        ' "Ana" and "ana" both remain.
        For Each s As String In nomesDistinct
            lbResultado.Items.Add(s)
        Next

    End Sub

    Private Sub btnElementAt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnElementAt.Click
        ajeitaListBox(btnElementAt)
        'retorna o elemento 5 da lista ou seja sexto numero
        Try
            ' Index 5 is the sixth number; with fewer than six, the ArgumentOutOfRangeException is
            ' caught below.
            Dim sextoNumero As Integer = numeros.ElementAt(5)
            lbResultado.Items.Add("O elemento no índice 5 é  :  " & sextoNumero.ToString())
        Catch ex As ArgumentOutOfRangeException
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#End Region

#Region "Para geração "
    Private Sub btnRepeat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepeat.Click
        ajeitaListBox(btnRepeat)
        'retorna o numero 7 em sucessão, 6 vezes (geração)
        Dim numerosRepeat = Enumerable.Repeat(7, 6)

        For Each i As Integer In numerosRepeat
            lbResultado.Items.Add(i & " ")
        Next
    End Sub

#End Region

#Region "Partição"


    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        ' The default input gives 1 and 78. An empty list, or one with no even number, shows the
        ' exception's message instead.
        ajeitaListBox(btnLast)

        ' Negative numbers are classed correctly: -4 Mod 2 is 0, while -3 Mod 2 is -1 and still
        ' counts as odd.
        Try
            'seleciona o último elemento
            Dim ultimoNumero = numeros.Last()

            'seleciona o último elemento par 
            Dim ultimoNumeroPar = numeros.Last(Function(n) n Mod 2 = 0)

            lbResultado.Items.Add("Último número : " & ultimoNumero.ToString())
            lbResultado.Items.Add("Último número par : " & ultimoNumeroPar.ToString())
        Catch ex As InvalidOperationException
            MessageBox.Show(ex.Message)
        End Try


    End Sub

#End Region


#Region "Set "

    Private Sub btnExcept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcept.Click
        ajeitaListBox(btnExcept)
        Dim sequencia2 As Integer() = {3, 4, 5, 6, 7, 8}

        lbResultado.Items.Add("sequencia2 = 3, 4, 5, 6, 7, 8")

        ' Except is a set difference that also removes duplicates, so numeros {1, 1, 3, 9} gives 1
        ' and 9, and the reverse call gives 4, 5, 6, 7, 8.
        Dim resultado1 = numeros.Except(sequencia2)

        Dim resultado2 = sequencia2.Except(numeros)

        lbResultado.Items.Add("Não estão na sequencia2 -----------------")
        For Each i As Integer In resultado1
            lbResultado.Items.Add(i)
        Next

        lbResultado.Items.Add("Não estão em numeros -----------------")
        For Each i As Integer In resultado2
            lbResultado.Items.Add(i)
        Next

    End Sub

#End Region

End Class
