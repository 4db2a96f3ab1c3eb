''' <summary>
''' The truss checked by hand: nodes (0, 0) supported in X and Y, (400, 0) supported in Y and
''' (200, 150) loaded with Fy = -10 kN; bar 1 the 400 cm tie (12 x 12 cm, 24 cm² of holes), bars 2
''' and 3 the 250 cm rafters, b x b. Forces: +6.667, -8.333, -8.333 kN. Wood: hardwood C 40,
''' Permanente, moisture class 1, second category, so Kmod = 0.6 · 1.0 · 0.8 = 0.48.
''' </summary>
Public Class AnaliseTests

    Private Const Kmod048 As Double = 0.48
    ''' <summary>
    ''' fc0d = 0.48 · 40 / 1.4 / 10 ≈ 1.371 kN/cm² and Ec0ef = 0.48 · 19500 / 10 = 936 kN/cm², the
    ''' same steps the Calcular click takes.
    ''' </summary>
    Private ReadOnly fc0dC40 As Double = Kmod048 * 40 / 1.4 / 10
    Private ReadOnly Ec0efC40 As Double = Kmod048 * 19500 / 10
    ''' <summary>
    ''' Rafter compression: each rafter carries the vertical share Nd · 150/250 at the apex, and 2 ·
    ''' Nd · 0.6 = 10 kN gives Nd = 25/3 ≈ 8.333 kN.
    ''' </summary>
    Private ReadOnly Nd As Double = 25 / 3

    ''' <summary>
    ''' Writes the material fields and combos straight into the shared state, rebuilds both grids
    ''' and recalculates. Since b is the rafters' side, lambda = 250·√12/b, which is 34.6 for 25,
    ''' 72.2 for 12, 108.3 for 8 and 144.3 for 6, one slenderness range each.
    ''' </summary>
    Private Sub Calcular(ByVal b As Double, Optional ByVal acao As Action = Nothing)
        fc0k = 40
        ft0k = 40 / 0.77
        Ec0m = 19500
        Forms.Form1.ComboBox1.Text = "Permanente"
        Forms.Form1.ComboBox2.Text = "1"
        Forms.Form1.ComboBox3.Enabled = True
        Forms.Form1.ComboBox3.Text = "Segunda Categoria"
        Dim nos As DataGridView = Forms.Form1.DataGridView1
        Dim barras As DataGridView = Forms.Form1.DataGridView2
        nos.Rows.Clear()
        barras.Rows.Clear()
        ' Node columns are x, y, support in x, support in y, Fx and Fy; bar columns are first
        ' node, second node, bw, h and area of holes.
        nos.Rows.Add(0, 0, True, True, 0, 0)
        nos.Rows.Add(400, 0, False, True, 0, 0)
        nos.Rows.Add(200, 150, False, False, 0, -10)
        ' The tie's 144 cm² gross less 24 cm² of holes leaves the 120 cm² net area that tension is
        ' checked on.
        barras.Rows.Add(1, 2, 12, 12, 24)
        barras.Rows.Add(1, 3, b, b, 0)
        barras.Rows.Add(2, 3, b, b, 0)
        Recalcular(acao)
    End Sub

    ''' <summary>
    ''' Clicks "Calcular" on what Form1 holds, acts on Form8 and closes it.
    ''' </summary>
    Private Sub Recalcular(Optional ByVal acao As Action = Nothing)
        ' The Calcular click blocks in Form8.ShowDialog, so the work on Form8 is queued on
        ' Application.Idle before the click and runs inside that modal loop.
        AoAbrir(Sub() Forms.Form1.ToolStripButton3.PerformClick(),
                Sub()
                    ' acao runs while Form8 is still open, which lets a test open a further window
                    ' from it.
                    If acao IsNot Nothing Then acao()
                    Forms.Form8.ToolStripButton1.PerformClick()
                End Sub)
    End Sub

    Private Function Celula(ByVal grade As DataGridView, ByVal linha As Integer, ByVal coluna As Integer) As Object
        Return grade.Rows(linha).Cells(coluna).Value
    End Function

    <Fact>
    Public Sub CalcularShowsBarForcesAndVerdictsInForm8()
        Calcular(12)
        ' Precision 9 compares after rounding to nine decimals.
        Assert.Equal(20 / 3, FAB(1), 9)
        Assert.Equal(-Nd, FAB(2), 9)
        Assert.Equal(-Nd, FAB(3), 9)
        Dim grade As DataGridView = Forms.Form8.DataGridView3
        ' Only real rows are counted, so a new-row placeholder in Form8's grid doesn't change the
        ' three bars expected.
        Assert.Equal(3, grade.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        For linha As Integer = 0 To 2
            Assert.Equal(linha + 1, CInt(Celula(grade, linha, 0)))
            Assert.Equal(Math.Round(FAB(linha + 1), 3), CDbl(Celula(grade, linha, 5)))
            Assert.Equal("Verifica", Celula(grade, linha, 11))
            Assert.Equal(Color.Green, grade.Rows(linha).Cells(11).Style.ForeColor)
        Next
        Assert.Equal({"Tração", "Compressão", "Compressão"}, {Celula(grade, 0, 1), Celula(grade, 1, 1), Celula(grade, 2, 1)})
    End Sub

    <Fact>
    Public Sub CalcularTakesTheValueStillBeingTyped()
        Calcular(12)
        Dim nos As DataGridView = Forms.Form1.DataGridView1
        ' The cell is committed as 0 and -10 is only typed into the editor. If Calcular didn't end
        ' the edit, node 3 would be unloaded and FAB(1) would be 0 rather than 20/3.
        nos.Rows(2).Cells(5).Value = 0
        ' Form1 is shown so that BeginEdit can create the editing control.
        Forms.Form1.Show()
        nos.CurrentCell = nos.Rows(2).Cells(5)
        nos.BeginEdit(True)
        nos.EditingControl.Text = "-10"
        Recalcular()
        Forms.Form1.Hide()
        Assert.Equal(20 / 3, FAB(1), 9)
    End Sub

    <Fact>
    Public Sub TensionBarUsesNetAreaAndFt0d()
        Calcular(12)
        ' ft0k is 40/0.77 here, so ft0d = 0.48 · 51.948 / 1.8 / 10 ≈ 1.385 kN/cm², and Tensao(1) =
        ' 6.667 / 120 ≈ 0.0556 kN/cm².
        Dim ft0d As Double = Kmod048 * 40 / 0.77 / 1.8 / 10
        Assert.Equal(20 / 3 / 120, Tensao(1), 9)
        Assert.Equal(Tensao(1) / ft0d, interacao(1), 9)
        Dim grade As DataGridView = Forms.Form8.DataGridView3
        Assert.Equal(120.0, CDbl(Celula(grade, 0, 3)))
        Assert.Equal(Math.Round(ft0d, 3), CDbl(Celula(grade, 0, 7)))
        ' Column 9 holds a moment ratio only for compression bars above lambda 40.
        Assert.Equal("-", Celula(grade, 0, 9))
    End Sub

    <Fact>
    Public Sub ShortCompressionBarHasNoMoment()
        Calcular(25)
        ' With b = 25, lambda ≈ 34.6 is below 40, so Msd stays 0 and the ratio is only 8.333 / 625
        ' / 1.371 ≈ 0.0097.
        Assert.Equal(250 * Math.Sqrt(12) / 25, lambda(2), 9)
        Assert.Equal(0.0, Msd(2))
        Assert.Equal(Nd / 625 / fc0dC40, interacao(2), 9)
        Assert.Equal("-", Celula(Forms.Form8.DataGridView3, 1, 9))
    End Sub

    <Fact>
    Public Sub IntermediateBarAddsSecondOrderMomentWithoutCreep()
        Calcular(12)
        ' The expected values use FE − Nd where the code has FE + FAB, with FAB = −Nd. FE ≈ 255.4
        ' kN and e1 = 0.833 + 0.4 = 1.233 cm, so Msd ≈ 10.63 kN·cm.
        Dim FE As Double = Math.PI ^ 2 * Ec0efC40 * 12 ^ 4 / 12 / 250 ^ 2
        Dim e1 As Double = 250 / 300 + 12 / 30
        ' Lambda ≈ 72.2 lies above 40 but not above 80, so the creep term ec is skipped.
        Assert.InRange(lambda(2), 40, 80)
        Assert.Equal(0.0, ec(2))
        Assert.Equal(Nd * e1 * FE / (FE - Nd), Msd(2), 9)
        Assert.Equal(Msd(2) / (12 ^ 3 / 6), TMsd(2), 9)
        Assert.Equal((Nd / 144 + TMsd(2)) / fc0dC40, interacao(2), 9)
        Assert.Equal(Math.Round(TMsd(2) / fc0dC40, 3), CDbl(Celula(Forms.Form8.DataGridView3, 1, 9)))
    End Sub

    <Fact>
    Public Sub SlenderBarAddsCreepEccentricity()
        Calcular(8)
        Dim FE As Double = Math.PI ^ 2 * Ec0efC40 * 8 ^ 4 / 12 / 250 ^ 2
        Dim ea As Double = 250 / 300
        ' Permanente with class 1 gives creep 0.8. FE ≈ 50.5 kN, so beta ≈ 0.158 and ec ≈ 0.833 ·
        ' 0.171 ≈ 0.143 cm.
        Dim beta As Double = 0.8 * Nd / (FE - Nd)
        Assert.InRange(lambda(2), 80, 140)
        Assert.Equal(ea * (Math.Exp(beta) - 1), ec(2), 9)
        Assert.True(ec(2) > 0)
        Assert.Equal(Nd * (8 / 30 + ea + ec(2)) * FE / (FE - Nd), Msd(2), 9)
    End Sub

    <Fact>
    Public Sub BarOver140FailsWhateverTheRatio()
        Calcular(6)
        ' With b = 6, lambda ≈ 144.3; the ratio stays below 1, yet the verdict is Não Verifica in
        ' red.
        Assert.True(lambda(2) > 140)
        Assert.True(interacao(2) < 1)
        Assert.Equal("Não Verifica", Celula(Forms.Form8.DataGridView3, 1, 11))
        Assert.Equal(Color.Red, Forms.Form8.DataGridView3.Rows(1).Cells(11).Style.ForeColor)
    End Sub

    <Fact>
    Public Sub DisabledCategoryTakesSecondCategoryKmod3()
        Calcular(12)
        ' Enabled with Primeira Categoria, Kmod = 0.6 · 1.0 · 1.0 = 0.6.
        Forms.Form1.ComboBox3.Text = "Primeira Categoria"
        Recalcular()
        Assert.Equal(0.6, Kmod, 9)
        ' Once the box is disabled, the same text no longer counts: Kmod3 falls back to 0.8 and
        ' Kmod returns to 0.48.
        Forms.Form1.ComboBox3.Enabled = False
        Recalcular()
        Assert.Equal(0.8, Kmod3)
        Assert.Equal(Kmod048, Kmod, 9)
        Assert.Equal(fc0dC40, fc0d, 9)
    End Sub

    ''' <summary>
    ''' Moisture classes 3 and 4 take Kmod2 = 0.8 and the wet creep of each duration; for example,
    ''' Longa Duração gives 2.0 wet against 0.8 dry.
    ''' </summary>
    <Theory>
    <InlineData("Permanente", "1", 0.6, 1.0, 0.8)>
    <InlineData("Longa Duração", "3", 0.7, 0.8, 2.0)>
    <InlineData("Média Duração", "4", 0.8, 0.8, 1.0)>
    <InlineData("Curta Duração", "2", 0.9, 1.0, 0.1)>
    <InlineData("Instantânea", "3", 1.1, 0.8, 0.5)>
    Public Sub LoadDurationAndMoistureGiveKmodAndCreep(ByVal duracao As String, ByVal umidade As String, ByVal k1 As Double, ByVal k2 As Double, ByVal phi As Double)
        Calcular(12)
        Forms.Form1.ComboBox1.Text = duracao
        Forms.Form1.ComboBox2.Text = umidade
        Recalcular()
        Assert.Equal({k1, k2, phi}, {Kmod1, Kmod2, fluencia})
    End Sub

    <Fact>
    Public Sub DetalhesListsTheSameBarsInForm9()
        ' b = 6 puts both rafters past lambda 140. Inside Form8's idle action, a second AoAbrir
        ' opens Form9 through Form8's ToolStripButton2 and clicks Form9's ToolStripButton2 once
        ' Form9 is idle.
        Calcular(6, Sub() AoAbrir(Sub() Forms.Form8.ToolStripButton2.PerformClick(),
                                  Sub() Forms.Form9.ToolStripButton2.PerformClick()))
        Dim grade As DataGridView = Forms.Form9.DataGridView4
        Assert.Equal(3, grade.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.Equal({1, 2, 3}, {CInt(Celula(grade, 0, 0)), CInt(Celula(grade, 1, 0)), CInt(Celula(grade, 2, 0))})
        ' Column 8 is lambda, shown as - for the tension bar; column 16 is Msd and column 24 the
        ' verdict.
        Assert.Equal("-", Celula(grade, 0, 8))
        Assert.Equal(Math.Round(lambda(2), 3), CDbl(Celula(grade, 1, 8)))
        Assert.Equal(Math.Round(Msd(3), 3), CDbl(Celula(grade, 2, 16)))
        Assert.Equal({"Verifica", "Não Verifica", "Não Verifica"}, {Celula(grade, 0, 24), Celula(grade, 1, 24), Celula(grade, 2, 24)})
    End Sub

    <Fact>
    Public Sub Form10ReportsDisplacementsAndReactions()
        Calcular(12)
        Dim texto As String = Nothing
        AoAbrir(Sub() Forms.Form1.ToolStripButton4.PerformClick(),
                Sub()
                    texto = Forms.Form10.RichTextBox1.Text
                    Forms.Form10.Close()
                End Sub)
        ' After the split, elements 0 and 1 are headings, 2 to 4 are nodes 1 to 3, 5 is blank, 6
        ' and 7 are the reaction headings, and one element follows per supported node.
        Dim linhas() As String = texto.Replace(vbCr, "").Split(CChar(vbLf))
        ' Apex deflection by virtual work: sum of N² L / (10 kN · Ec0ef · A).
        Dim dy3 As Double = -((20 / 3) ^ 2 * 400 + 2 * Nd ^ 2 * 250) / (10 * Ec0efC40 * 144)
        ' dy3 = −52,500 / 1,347,840 ≈ −0.038951 cm, which is the last field of node 3's line.
        Assert.Contains("3" & vbTab, linhas(4).Substring(0, 2))
        Assert.EndsWith(vbTab & Format(dy3, "0.000000"), linhas(4))
        Assert.Equal("Reações de apoio (kN)", linhas(6))
        ' By symmetry each support carries half of the 10 kN, so node 1's line ends with Ry =
        ' 5.000.
        Assert.EndsWith(vbTab & Format(5.0, "0.000"), linhas(8))
        ' Node 2 is free in x, so Reacao writes - for its Rx.
        Assert.Equal("2" & vbTab & "-" & vbTab & Format(5.0, "0.000"), linhas(9))
        ' Node 3 has no support and gets no line, so the final vbCrLf leaves an empty last
        ' element.
        Assert.Equal("", linhas(10))
    End Sub

End Class
