Public Class Form3

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DicotiledôneasTableAdapter.Fill(Me.Tipos_de_Madeira_NBR_7190DataSet1.Dicotiledôneas)

    End Sub

    ''' <summary>
    ''' Closes without changing any stored values.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If Me.DataGridView1.SelectedRows.Count = 0 Then
            Exit Sub
        End If

        ' Cell indexes follow the grid's column order (3 is fc0, 4 ft0, 7 Ec0, 2 density), so
        ' reordering columns changes what is stored. The 0.7 factor turns the listed value into
        ' the characteristic one, e.g. 50 MPa gives 35 MPa.
        fc0k = Me.DataGridView1.SelectedRows(0).Cells(3).Value * 0.7
        ' Stiffness is stored as listed, with no scaling.
        Ec0m = Me.DataGridView1.SelectedRows(0).Cells(7).Value
        ft0k = Me.DataGridView1.SelectedRows(0).Cells(4).Value * 0.7
        map = Me.DataGridView1.SelectedRows(0).Cells(2).Value

        'Como o pinho do parana e o pinus caribea não possuem subcategoria os proximos if desabilitam o combobox para que não seja necessario
        'escolher entre as categorias da madeira pinho do paraná e pinus caribea    

        Select Case CStr(Me.DataGridView1.SelectedRows(0).Cells(0).Value)
            ' Matching is by exact common name, so renaming a row in the table silently re-enables
            ' the category choice.
            Case "Pinho do Paraná" 'CASO A MADEIRAS SELECIONADA SEJA O PINHO DO PARANÃ ELA DESABILITAR O COMBOBOX3, POIS O PINHO DO PARANÁ E COMO SE FOSSE UMA MADEIRA TRATADA
                Form1.ComboBox3.Enabled = False
                Form1.ComboBox3.Text = ""
            Case "Pinus Caribea" 'CASO A MADEIRAS SELECIONADA SEJA O "PINUS CARIBEA" ELA DESABILITAR O COMBOBOX3, POIS O PINUS CARIBEA E COMO SE FOSSE UMA MADEIRA TRATADA
                Form1.ComboBox3.Enabled = False
                Form1.ComboBox3.Text = ""
            Case "Pinus Bahamensis" 'CASO A MADEIRAS SELECIONADA SEJA O "PINUS BAHAMENSIS" ELA DESABILITAR O COMBOBOX3, POIS O PINUS CARIBEA E COMO SE FOSSE UMA MADEIRA TRATADA
                Form1.ComboBox3.Enabled = False
                Form1.ComboBox3.Text = ""
            Case "Pinus Hondurensis" 'CASO A MADEIRAS SELECIONADA SEJA O "PINUS HONDURENSIS" ELA DESABILITAR O COMBOBOX3, POIS O PINUS CARIBEA E COMO SE FOSSE UMA MADEIRA TRATADA
                Form1.ComboBox3.Enabled = False
                Form1.ComboBox3.Text = ""
            Case "Pinus Elliottii" 'CASO A MADEIRAS SELECIONADA SEJA O "PINUS ELLIOTTII" ELA DESABILITAR O COMBOBOX3, POIS O PINUS CARIBEA E COMO SE FOSSE UMA MADEIRA TRATADA
                Form1.ComboBox3.Enabled = False
                Form1.ComboBox3.Text = ""
            Case "Pinus Oocarpa" 'CASO A MADEIRAS SELECIONADA SEJA O "PINUS OOCARPA" ELA DESABILITAR O COMBOBOX3, POIS O PINUS CARIBEA E COMO SE FOSSE UMA MADEIRA TRATADA
                Form1.ComboBox3.Enabled = False
                Form1.ComboBox3.Text = ""
            Case "Pinus Taeda" 'CASO A MADEIRAS SELECIONADA SEJA O "PINUS TAEDA" ELA DESABILITAR O COMBOBOX3, POIS O PINUS CARIBEA E COMO SE FOSSE UMA MADEIRA TRATADA
                Form1.ComboBox3.Enabled = False
                Form1.ComboBox3.Text = ""
            ' Re-enables the combo box that an earlier pine selection may have disabled.
            Case Else
                Form1.ComboBox3.Enabled = True
        End Select

        Me.Close()
    End Sub
End Class
