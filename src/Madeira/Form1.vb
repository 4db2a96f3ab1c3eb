Public Class Form1

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Form2.ShowDialog()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Form3.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads a typed cell as a number; an empty cell counts as zero.
    ''' </summary>
    Private Function Valor(ByVal celula As DataGridViewCell) As Double
        If IsNumeric(celula.Value) Then
            Return CDbl(celula.Value)
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Support reaction at degree of freedom g (kN), RIG01·desloc − F, or "-" where g is free.
    ''' </summary>
    Private Function Reacao(ByVal g As Integer) As String
        If Not R(g) Then
            Return "-"
        End If
        Dim soma As Double = -F(g)
        For c As Integer = 1 To 2 * N
            soma = soma + RIG01(g, c) * desloc(c)
        Next
        Return Format(soma, "0.000")
    End Function

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

        ' kmod1 and the creep coefficient of NBR 7190:1997 (tabela 15) follow the load duration;
        ' moisture classes 3 and 4 lower kmod2 and raise the creep.
        Dim umida As Boolean = (ComboBox2.Text = "3" Or ComboBox2.Text = "4")
        Select Case ComboBox1.Text
            Case "Permanente"
                Kmod1 = 0.6
                fluencia = If(umida, 2.0, 0.8)
            Case "Longa Duração"
                Kmod1 = 0.7
                fluencia = If(umida, 2.0, 0.8)
            Case "Média Duração"
                Kmod1 = 0.8
                fluencia = If(umida, 1.0, 0.3)
            Case "Curta Duração"
                Kmod1 = 0.9
                fluencia = If(umida, 0.5, 0.1)
            Case "Instantânea"
                Kmod1 = 1.1
                fluencia = If(umida, 0.5, 0.1)
        End Select
        Kmod2 = If(umida, 0.8, 1.0)
        ' Form2 and Form3 disable ComboBox3 for softwoods, which take the second category's value.
        Kmod3 = If(ComboBox3.Enabled And ComboBox3.Text = "Primeira Categoria", 1.0, 0.8)
        Kmod = Kmod1 * Kmod2 * Kmod3

        ' Strengths are in MPa, results in kN/cm² (1 MPa = 0.1 kN/cm²).
        fc0d = Kmod * fc0k / 1.4 / 10
        ft0d = Kmod * ft0k / 1.8 / 10
        Ec0ef = Kmod * Ec0m / 10

        ' The toolbar leaves the focus in the grid, so a value still being typed is committed first.
        DataGridView1.EndEdit()
        DataGridView2.EndEdit()
        ' Node k is on row k and bar i on row i; the last row of each grid is its new row.
        N = DataGridView1.Rows.Count - 1
        B = DataGridView2.Rows.Count - 1
        ReDim X(N), Y(N), F(2 * N), R(2 * N), RIG(2 * N, 2 * N), MRL(4, 4)
        ReDim Conect(B, 2), bw(B), h(B), A(B), Afu(B), Ali(B), Lx(B), Ly(B), L(B), seno(B), cosseno(B), D(B, 4)
        ReDim FAB(B), Tensao(B), Imin(B), rmin(B), lambda(B), FE(B), ea(B), ei(B), beta(B), ec(B), e1(B), Msd(B), TMsd(B), interacao(B)

        ' Node k has the degrees of freedom 2k - 1 (x) and 2k (y).
        For k = 1 To N
            X(k) = Valor(DataGridView1.Rows(k - 1).Cells(0))
            Y(k) = Valor(DataGridView1.Rows(k - 1).Cells(1))
            R(2 * k - 1) = CBool(DataGridView1.Rows(k - 1).Cells(2).Value)
            R(2 * k) = CBool(DataGridView1.Rows(k - 1).Cells(3).Value)
            F(2 * k - 1) = Valor(DataGridView1.Rows(k - 1).Cells(4))
            F(2 * k) = Valor(DataGridView1.Rows(k - 1).Cells(5))
        Next

        For i = 1 To B
            Conect(i, 1) = Valor(DataGridView2.Rows(i - 1).Cells(0))
            Conect(i, 2) = Valor(DataGridView2.Rows(i - 1).Cells(1))
            bw(i) = Valor(DataGridView2.Rows(i - 1).Cells(2))
            h(i) = Valor(DataGridView2.Rows(i - 1).Cells(3))
            Afu(i) = Valor(DataGridView2.Rows(i - 1).Cells(4))
            A(i) = bw(i) * h(i)
            Ali(i) = A(i) - Afu(i)
            Lx(i) = X(Conect(i, 2)) - X(Conect(i, 1))
            Ly(i) = Y(Conect(i, 2)) - Y(Conect(i, 1))
            L(i) = Math.Sqrt(Lx(i) ^ 2 + Ly(i) ^ 2)
            cosseno(i) = Lx(i) / L(i)
            seno(i) = Ly(i) / L(i)
            D(i, 1) = 2 * Conect(i, 1) - 1
            D(i, 2) = 2 * Conect(i, 1)
            D(i, 3) = 2 * Conect(i, 2) - 1
            D(i, 4) = 2 * Conect(i, 2)

            ' Stiffness of the bar in global axes: Ec0ef·A/L times MDL·MDLᵀ, MDL = (-c, -s, c, s).
            Df = Ec0ef * A(i) / L(i)
            MDL(1) = -cosseno(i)
            MDL(2) = -seno(i)
            MDL(3) = cosseno(i)
            MDL(4) = seno(i)
            For j = 1 To 4
                For k = 1 To 4
                    MRL(j, k) = Df * MDL(j) * MDL(k)
                    RIG(D(i, j), D(i, k)) = RIG(D(i, j), D(i, k)) + MRL(j, k)
                Next
            Next
        Next

        ' RIG01 keeps the stiffness before the supports, for the reactions. A supported degree of
        ' freedom gets a zero row and column, 1 on the diagonal and zero load.
        RIG01 = RIG.Clone()
        desloc = F.Clone()
        For j = 1 To 2 * N
            If R(j) Then
                For k = 1 To 2 * N
                    RIG(j, k) = 0
                    RIG(k, j) = 0
                Next
                RIG(j, j) = 1
                desloc(j) = 0
            End If
        Next

        ' Gaussian elimination with partial pivoting; desloc turns from the loads into the
        ' displacements.
        For k = 1 To 2 * N
            m = k
            MAX = Math.Abs(RIG(k, k))
            For j = k + 1 To 2 * N
                If Math.Abs(RIG(j, k)) > MAX Then
                    MAX = Math.Abs(RIG(j, k))
                    m = j
                End If
            Next
            For j = k To 2 * N
                TEMP = RIG(k, j)
                RIG(k, j) = RIG(m, j)
                RIG(m, j) = TEMP
            Next
            TEMP = desloc(k)
            desloc(k) = desloc(m)
            desloc(m) = TEMP
            For j = k + 1 To 2 * N
                s = RIG(j, k) / RIG(k, k)
                For z = k To 2 * N
                    RIG(j, z) = RIG(j, z) - s * RIG(k, z)
                Next
                desloc(j) = desloc(j) - s * desloc(k)
            Next
        Next
        For k = 2 * N To 1 Step -1
            s = desloc(k)
            For j = k + 1 To 2 * N
                s = s - RIG(k, j) * desloc(j)
            Next
            desloc(k) = s / RIG(k, k)
        Next

        Form8.DataGridView3.Rows.Clear()
        For i = 1 To B
            ' Axial force, positive in tension.
            FAB(i) = Ec0ef * A(i) / L(i) * ((desloc(D(i, 3)) - desloc(D(i, 1))) * cosseno(i) + (desloc(D(i, 4)) - desloc(D(i, 2))) * seno(i))

            ' Pinned ends: the buckling length is the bar's length.
            Dim bmin As Double = Math.Min(bw(i), h(i))
            Dim bmax As Double = Math.Max(bw(i), h(i))
            Imin(i) = bmax * bmin ^ 3 / 12
            rmin(i) = Math.Sqrt(Imin(i) / A(i))
            lambda(i) = L(i) / rmin(i)

            ' Area and design strength that the row shows: net area and ft0d in tension, gross
            ' area and fc0d in compression.
            Dim tipo As String, area, fd As Double
            If FAB(i) >= 0 Then
                tipo = "Tração"
                area = Ali(i)
                fd = ft0d
                Tensao(i) = FAB(i) / Ali(i)
                interacao(i) = Tensao(i) / ft0d
            Else
                tipo = "Compressão"
                area = A(i)
                fd = fc0d
                Tensao(i) = FAB(i) / A(i)
                FE(i) = Math.PI ^ 2 * Ec0ef * Imin(i) / L(i) ^ 2
                ea(i) = Math.Max(L(i) / 300, bmin / 30)
                ' A pinned bar has no first-order moment, so ei takes the least value h/30.
                ei(i) = bmin / 30
                If lambda(i) > 80 And lambda(i) <= 140 Then
                    ' Creep eccentricity with eig = 0, the design force standing for the
                    ' quasi-permanent one.
                    beta(i) = fluencia * -FAB(i) / (FE(i) + FAB(i))
                    ec(i) = ea(i) * (Math.Exp(beta(i)) - 1)
                End If
                e1(i) = ei(i) + ea(i) + ec(i)
                If lambda(i) > 40 Then
                    Msd(i) = -FAB(i) * e1(i) * FE(i) / (FE(i) + FAB(i))
                    TMsd(i) = Msd(i) / (bmax * bmin ^ 2 / 6)
                End If
                interacao(i) = -Tensao(i) / fc0d + TMsd(i) / fc0d
            End If

            Dim linha As Integer = Form8.DataGridView3.Rows.Add(i, tipo, Math.Round(L(i), 3), Math.Round(area, 3), Math.Round(lambda(i), 3), Math.Round(FAB(i), 3), Math.Round(Tensao(i), 3), Math.Round(fd, 3), Math.Round(Math.Abs(Tensao(i)) / fd, 3), "-", Math.Round(interacao(i), 3))
            If FAB(i) < 0 And lambda(i) > 40 Then
                Form8.DataGridView3.Rows(linha).Cells(9).Value = Math.Round(TMsd(i) / fc0d, 3)
            End If

            ' Lambda above 140 fails whatever the ratio, as in Form8's details.
            If lambda(i) <= 140 And interacao(i) <= 1 Then
                Form8.DataGridView3.Rows(linha).Cells(11).Value = "Verifica"
                Form8.DataGridView3.Rows(linha).Cells(11).Style.ForeColor = Color.Green
            Else
                Form8.DataGridView3.Rows(linha).Cells(11).Value = "Não Verifica"
                Form8.DataGridView3.Rows(linha).Cells(11).Style.ForeColor = Color.Red
            End If
        Next

        ' Plain-text report for Form10: the displacements of each node and the reactions of each
        ' support.
        Dim texto As String = "Deslocamentos dos nós (cm)" & vbCrLf & "Nó" & vbTab & "dx" & vbTab & "dy" & vbCrLf
        For k = 1 To N
            texto = texto & k & vbTab & Format(desloc(2 * k - 1), "0.000000") & vbTab & Format(desloc(2 * k), "0.000000") & vbCrLf
        Next
        texto = texto & vbCrLf & "Reações de apoio (kN)" & vbCrLf & "Nó" & vbTab & "Rx" & vbTab & "Ry" & vbCrLf
        For k = 1 To N
            If R(2 * k - 1) Or R(2 * k) Then
                texto = texto & k & vbTab & Reacao(2 * k - 1) & vbTab & Reacao(2 * k) & vbCrLf
            End If
        Next
        Form10.RichTextBox1.Text = texto

        Form8.ShowDialog()

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Form10.ShowDialog()
    End Sub

End Class
