''' <summary>
''' Closes the form, shows a help message, or fills Form9's results grid and opens it as a modal
''' dialog. The results button reads shared arrays indexed 1 to B, so those arrays and B must hold
''' computed values before it is clicked. Each member gets one row: its section values; buckling
''' values only when its stress is negative; its forces and stresses; a utilization ratio, which is
''' also stored back into interacao(i); and a pass or fail label. Form9's default instance is
''' reused, so its grid is trimmed before each refill.
''' </summary>
Public Class Form8

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()

    End Sub


    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' The help text tells the user to copy all result rows into a spreadsheet, because the
        ' form has no save function of its own.
        MessageBox.Show("Para salvar as informações constantes nos resultados, selecione todas as linhas, copie e cole em uma planilha qualquer do excel ou software semelhante.", "AJUDA", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub


    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Form9 is the default instance, so its rows stay from earlier clicks. Removing Count - 1
        ' rows from the front clears all but the last row. With zero or one row, nothing is
        ' removed.
        For i = 1 To Form9.DataGridView4.Rows.Count - 1
            Form9.DataGridView4.Rows.RemoveAt(0)
        Next

        ' When B is below 1 the loop does not run, but the dialog still opens with the trimmed
        ' grid.
        For i = 1 To B

            Form9.DataGridView4.Rows.Add()
            ' Member arrays are read from index 1 to B, while grid rows start at 0. So row i - 1
            ' must be the row just added.
            Form9.DataGridView4.Rows(i - 1).Cells(0).Value = i
            Form9.DataGridView4.Rows(i - 1).Cells(1).Value = Math.Round(bw(i), 3)
            Form9.DataGridView4.Rows(i - 1).Cells(2).Value = Math.Round(h(i), 3)
            Form9.DataGridView4.Rows(i - 1).Cells(3).Value = Math.Round(A(i), 3)
            Form9.DataGridView4.Rows(i - 1).Cells(4).Value = Math.Round(Afu(i), 3)
            Form9.DataGridView4.Rows(i - 1).Cells(5).Value = Math.Round(Ali(i), 3)
            Form9.DataGridView4.Rows(i - 1).Cells(6).Value = Math.Round(Imin(i), 3)
            Form9.DataGridView4.Rows(i - 1).Cells(7).Value = Math.Round(rmin(i), 3)

            ' Only negative stress (compression) fills the buckling columns 8 to 14. Tension shows
            ' "-" there.
            If Tensao(i) < 0 Then
                Form9.DataGridView4.Rows(i - 1).Cells(8).Value = Math.Round(lambda(i), 3)
                Form9.DataGridView4.Rows(i - 1).Cells(9).Value = Math.Round(FE(i), 3)
                Form9.DataGridView4.Rows(i - 1).Cells(10).Value = Math.Round(ea(i), 3)
                Form9.DataGridView4.Rows(i - 1).Cells(11).Value = Math.Round(ei(i), 3)
                Form9.DataGridView4.Rows(i - 1).Cells(12).Value = Math.Round(beta(i), 3)
                Form9.DataGridView4.Rows(i - 1).Cells(13).Value = Math.Round(ec(i), 3)
                Form9.DataGridView4.Rows(i - 1).Cells(14).Value = Math.Round(e1(i), 3)
            Else
                Form9.DataGridView4.Rows(i - 1).Cells(8).Value = "-"
                Form9.DataGridView4.Rows(i - 1).Cells(9).Value = "-"
                Form9.DataGridView4.Rows(i - 1).Cells(10).Value = "-"
                Form9.DataGridView4.Rows(i - 1).Cells(11).Value = "-"
                Form9.DataGridView4.Rows(i - 1).Cells(12).Value = "-"
                Form9.DataGridView4.Rows(i - 1).Cells(13).Value = "-"
                Form9.DataGridView4.Rows(i - 1).Cells(14).Value = "-"
            End If

            ' Columns 15 to 18 are written for every member, in both tension and compression.
            Form9.DataGridView4.Rows(i - 1).Cells(15).Value = Math.Round(FAB(i), 3)
            Form9.DataGridView4.Rows(i - 1).Cells(16).Value = Math.Round(Msd(i), 3)
            Form9.DataGridView4.Rows(i - 1).Cells(17).Value = Math.Round(TMsd(i), 3)
            Form9.DataGridView4.Rows(i - 1).Cells(18).Value = Math.Round(Tensao(i), 3)
            ' fc0d and ft0d are single values, repeated on every row.
            Form9.DataGridView4.Rows(i - 1).Cells(19).Value = Math.Round(fc0d, 3)
            Form9.DataGridView4.Rows(i - 1).Cells(20).Value = Math.Round(ft0d, 3)

            ' Tension is checked against ft0d. Compression negates Tensao so the ratio is
            ' positive. For example, Tensao = -0.5 and fc0d = 2 give 0.25.
            If Tensao(i) >= 0 Then
                ' Column 22 shows "-" because the bending term applies only to compressed members
                ' with lambda above 40.
                Form9.DataGridView4.Rows(i - 1).Cells(21).Value = Math.Round(Tensao(i) / ft0d, 3)
                Form9.DataGridView4.Rows(i - 1).Cells(22).Value = "-"
                ' The ratio is kept in interacao(i), not only displayed, because the pass or fail
                ' test below reads it from there.
                interacao(i) = Tensao(i) / ft0d
                Form9.DataGridView4.Rows(i - 1).Cells(23).Value = Math.Round(interacao(i), 3)

            ElseIf Tensao(i) < 0 And lambda(i) <= 40 Then
                Form9.DataGridView4.Rows(i - 1).Cells(21).Value = Math.Round(-Tensao(i) / fc0d, 3)
                Form9.DataGridView4.Rows(i - 1).Cells(22).Value = "-"
                interacao(i) = -Tensao(i) / fc0d
                Form9.DataGridView4.Rows(i - 1).Cells(23).Value = Math.Round(interacao(i), 3)

            ElseIf Tensao(i) < 0 And lambda(i) > 40 And lambda(i) <= 140 Then
                Form9.DataGridView4.Rows(i - 1).Cells(21).Value = Math.Round(-Tensao(i) / fc0d, 3)
                Form9.DataGridView4.Rows(i - 1).Cells(22).Value = Math.Round(TMsd(i) / fc0d, 3)
                interacao(i) = -Tensao(i) / fc0d + TMsd(i) / fc0d
                Form9.DataGridView4.Rows(i - 1).Cells(23).Value = Math.Round(interacao(i), 3)

            End If

            ' Lambda above 140 fails whatever the ratio, for tension members too.
            If lambda(i) <= 140 Then

                ' A ratio of exactly 1 counts as passing.
                If interacao(i) <= 1 Then
                    Form9.DataGridView4.Rows(i - 1).Cells(24).Value = "Verifica"
                    ' Column 23 gets the same colour as the label, so the ratio and the verdict
                    ' read alike.
                    Form9.DataGridView4.Rows(i - 1).Cells(24).Style.ForeColor = Color.Green
                    Form9.DataGridView4.Rows(i - 1).Cells(23).Style.ForeColor = Color.Green

                Else
                    Form9.DataGridView4.Rows(i - 1).Cells(24).Value = "Não Verifica"
                    Form9.DataGridView4.Rows(i - 1).Cells(24).Style.ForeColor = Color.Red
                    Form9.DataGridView4.Rows(i - 1).Cells(23).Style.ForeColor = Color.Red

                End If
            Else
                ' Only the label is coloured here. Column 23 keeps its existing text colour.
                Form9.DataGridView4.Rows(i - 1).Cells(24).Value = "Não Verifica"
                Form9.DataGridView4.Rows(i - 1).Cells(24).Style.ForeColor = Color.Red


            End If

        Next
        ' Blocks until Form9 is closed.
        Form9.ShowDialog()

    End Sub
End Class
