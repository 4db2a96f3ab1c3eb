''' <summary>
''' A results window with two toolbar actions: one shows a help message saying results are saved by
''' selecting all rows and pasting them into a spreadsheet, and the other closes the form.
''' </summary>
Public Class Form9

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        MessageBox.Show("Para salvar as informações constantes nos resultados, selecione todas as linhas, copie e cole em uma planilha qualquer do excel ou software semelhante.", "AJUDA", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub

End Class
