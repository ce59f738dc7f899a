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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNumeros = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNomes = New System.Windows.Forms.TextBox()
        Me.btnGerarArrayNumeros = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbResultado = New System.Windows.Forms.ListBox()
        Me.tlp1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnExcept = New System.Windows.Forms.Button()
        Me.btnLast = New System.Windows.Forms.Button()
        Me.btnRepeat = New System.Windows.Forms.Button()
        Me.btnElementAt = New System.Windows.Forms.Button()
        Me.btnDistinct = New System.Windows.Forms.Button()
        Me.btnCast = New System.Windows.Forms.Button()
        Me.btnConcat = New System.Windows.Forms.Button()
        Me.btnAny = New System.Windows.Forms.Button()
        Me.btnThenBy = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tlp1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(14, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Numeros"
        '
        'txtNumeros
        '
        Me.txtNumeros.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeros.ForeColor = System.Drawing.Color.Blue
        Me.txtNumeros.Location = New System.Drawing.Point(93, 29)
        Me.txtNumeros.Multiline = True
        Me.txtNumeros.Name = "txtNumeros"
        Me.txtNumeros.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNumeros.Size = New System.Drawing.Size(514, 77)
        Me.txtNumeros.TabIndex = 1
        Me.txtNumeros.Text = "120, 60, 50, 13, 9, 58, 25, 30, 4, 296, 78, 37, 105, 11, 1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(27, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Nomes"
        '
        'txtNomes
        '
        Me.txtNomes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomes.Location = New System.Drawing.Point(96, 117)
        Me.txtNomes.Multiline = True
        Me.txtNomes.Name = "txtNomes"
        Me.txtNomes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNomes.Size = New System.Drawing.Size(514, 79)
        Me.txtNomes.TabIndex = 1
        Me.txtNomes.Text = "Lanvevio , Marcia, Mario, Jessica, Janice, Jefferson, Jaime, Bianca, Yuri, Igor, " & _
            "Larissa, Giovana, Lanvevio, Mario, Pedro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnGerarArrayNumeros
        '
        Me.btnGerarArrayNumeros.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGerarArrayNumeros.Location = New System.Drawing.Point(93, 211)
        Me.btnGerarArrayNumeros.Name = "btnGerarArrayNumeros"
        Me.btnGerarArrayNumeros.Size = New System.Drawing.Size(514, 43)
        Me.btnGerarArrayNumeros.TabIndex = 2
        Me.btnGerarArrayNumeros.Text = "Gerar Array"
        Me.btnGerarArrayNumeros.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(625, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Resultado"
        '
        'lbResultado
        '
        Me.lbResultado.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbResultado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbResultado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbResultado.FormattingEnabled = True
        Me.lbResultado.HorizontalScrollbar = True
        Me.lbResultado.ItemHeight = 16
        Me.lbResultado.Location = New System.Drawing.Point(628, 53)
        Me.lbResultado.Name = "lbResultado"
        Me.lbResultado.ScrollAlwaysVisible = True
        Me.lbResultado.Size = New System.Drawing.Size(306, 388)
        Me.lbResultado.TabIndex = 9
        '
        'tlp1
        '
        Me.tlp1.ColumnCount = 3
        Me.tlp1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlp1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlp1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlp1.Controls.Add(Me.btnExcept, 2, 2)
        Me.tlp1.Controls.Add(Me.btnLast, 1, 2)
        Me.tlp1.Controls.Add(Me.btnRepeat, 0, 2)
        Me.tlp1.Controls.Add(Me.btnElementAt, 2, 1)
        Me.tlp1.Controls.Add(Me.btnDistinct, 1, 1)
        Me.tlp1.Controls.Add(Me.btnCast, 0, 1)
        Me.tlp1.Controls.Add(Me.btnConcat, 2, 0)
        Me.tlp1.Controls.Add(Me.btnAny, 1, 0)
        Me.tlp1.Controls.Add(Me.btnThenBy, 0, 0)
        Me.tlp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tlp1.Location = New System.Drawing.Point(93, 308)
        Me.tlp1.Name = "tlp1"
        Me.tlp1.RowCount = 3
        Me.tlp1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlp1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlp1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlp1.Size = New System.Drawing.Size(514, 133)
        Me.tlp1.TabIndex = 10
        '
        'btnExcept
        '
        Me.btnExcept.Enabled = False
        Me.btnExcept.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcept.Location = New System.Drawing.Point(345, 91)
        Me.btnExcept.Name = "btnExcept"
        Me.btnExcept.Size = New System.Drawing.Size(147, 39)
        Me.btnExcept.TabIndex = 8
        Me.btnExcept.Tag = "Retorna elementos da primeira sequência que  não estão na segunda sequência"
        Me.btnExcept.Text = "Except"
        Me.btnExcept.UseVisualStyleBackColor = True
        '
        'btnLast
        '
        Me.btnLast.Enabled = False
        Me.btnLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLast.Location = New System.Drawing.Point(174, 91)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(146, 39)
        Me.btnLast.TabIndex = 7
        Me.btnLast.Tag = "Retorna o último elemento da sequência"
        Me.btnLast.Text = "Last"
        Me.btnLast.UseVisualStyleBackColor = True
        '
        'btnRepeat
        '
        Me.btnRepeat.Enabled = False
        Me.btnRepeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRepeat.Location = New System.Drawing.Point(3, 91)
        Me.btnRepeat.Name = "btnRepeat"
        Me.btnRepeat.Size = New System.Drawing.Size(146, 39)
        Me.btnRepeat.TabIndex = 6
        Me.btnRepeat.Tag = "Repete um valor especificado um determinado número de vezes"
        Me.btnRepeat.Text = "Repeat"
        Me.btnRepeat.UseVisualStyleBackColor = True
        '
        'btnElementAt
        '
        Me.btnElementAt.Enabled = False
        Me.btnElementAt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnElementAt.Location = New System.Drawing.Point(345, 47)
        Me.btnElementAt.Name = "btnElementAt"
        Me.btnElementAt.Size = New System.Drawing.Size(147, 38)
        Me.btnElementAt.TabIndex = 5
        Me.btnElementAt.Tag = "Retorna um elemento em um dado índice da sequência"
        Me.btnElementAt.Text = "ElementAt"
        Me.btnElementAt.UseVisualStyleBackColor = True
        '
        'btnDistinct
        '
        Me.btnDistinct.Enabled = False
        Me.btnDistinct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDistinct.Location = New System.Drawing.Point(174, 47)
        Me.btnDistinct.Name = "btnDistinct"
        Me.btnDistinct.Size = New System.Drawing.Size(146, 38)
        Me.btnDistinct.TabIndex = 4
        Me.btnDistinct.Tag = "Elimina valores duplicados em uma sequência"
        Me.btnDistinct.Text = "Distinct"
        Me.btnDistinct.UseVisualStyleBackColor = True
        '
        'btnCast
        '
        Me.btnCast.Enabled = False
        Me.btnCast.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCast.Location = New System.Drawing.Point(3, 47)
        Me.btnCast.Name = "btnCast"
        Me.btnCast.Size = New System.Drawing.Size(146, 38)
        Me.btnCast.TabIndex = 3
        Me.btnCast.Tag = "Converte os elementos de um IEnumerable para o tipo especificado."
        Me.btnCast.Text = "Cast"
        Me.btnCast.UseVisualStyleBackColor = True
        '
        'btnConcat
        '
        Me.btnConcat.Enabled = False
        Me.btnConcat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConcat.Location = New System.Drawing.Point(345, 3)
        Me.btnConcat.Name = "btnConcat"
        Me.btnConcat.Size = New System.Drawing.Size(147, 38)
        Me.btnConcat.TabIndex = 2
        Me.btnConcat.Tag = "O operador Concat concatena duas seqüências. Ele retorna todos os elementos da pr" & _
            "imeiro seqüência, em seguida, todos os elementos da segunda seqüência."
        Me.btnConcat.Text = "Concat"
        Me.btnConcat.UseVisualStyleBackColor = True
        '
        'btnAny
        '
        Me.btnAny.Enabled = False
        Me.btnAny.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAny.Location = New System.Drawing.Point(174, 3)
        Me.btnAny.Name = "btnAny"
        Me.btnAny.Size = New System.Drawing.Size(146, 38)
        Me.btnAny.TabIndex = 1
        Me.btnAny.Tag = "O operador Any numera a seqüência de origem e retorna true se qualquer elemento s" & _
            "atisfaz o critério determinado pelo predicado"
        Me.btnAny.Text = "Any"
        Me.btnAny.UseVisualStyleBackColor = True
        '
        'btnThenBy
        '
        Me.btnThenBy.Enabled = False
        Me.btnThenBy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnThenBy.Location = New System.Drawing.Point(3, 3)
        Me.btnThenBy.Name = "btnThenBy"
        Me.btnThenBy.Size = New System.Drawing.Size(146, 38)
        Me.btnThenBy.TabIndex = 0
        Me.btnThenBy.Tag = "Executa um ordenação subseqüente dos elementos em uma seqüência em ordem crescente" & _
            "."
        Me.btnThenBy.Text = "ThenBy "
        Me.btnThenBy.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label3.Location = New System.Drawing.Point(93, 289)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(207, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "O P E R A D O R E S   L I N Q"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(946, 475)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tlp1)
        Me.Controls.Add(Me.lbResultado)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnGerarArrayNumeros)
        Me.Controls.Add(Me.txtNomes)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtNumeros)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operadores LINQ"
        Me.tlp1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNumeros As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNomes As System.Windows.Forms.TextBox
    Friend WithEvents btnGerarArrayNumeros As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbResultado As System.Windows.Forms.ListBox
    Friend WithEvents tlp1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnExcept As System.Windows.Forms.Button
    Friend WithEvents btnLast As System.Windows.Forms.Button
    Friend WithEvents btnRepeat As System.Windows.Forms.Button
    Friend WithEvents btnElementAt As System.Windows.Forms.Button
    Friend WithEvents btnDistinct As System.Windows.Forms.Button
    Friend WithEvents btnCast As System.Windows.Forms.Button
    Friend WithEvents btnConcat As System.Windows.Forms.Button
    Friend WithEvents btnAny As System.Windows.Forms.Button
    Friend WithEvents btnThenBy As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
