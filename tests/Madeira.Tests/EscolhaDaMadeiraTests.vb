''' <summary>
''' These tests drive the material-choice windows opened from Form1's first two toolbar buttons.
''' They check the characteristic values left in the shared fields and the state of Form1's category
''' box. ConfirmarClasse picks a wood type and class in Form2; ConfirmarEspecie picks a species row
''' in Form3. In these cases a class sets ft0k to fc0k / 0.77, and a species scales its table
''' strengths by 0.7. Softwoods disable and empty ComboBox3, while hardwoods enable it. The fields
''' persist between tests, so each test first sets the state it depends on.
''' </summary>
Public Class EscolhaDaMadeiraTests

    ''' <summary>
    ''' No cancel follows the confirm here, so Form2's ShowDialog has to end on that click for the
    ''' helper to return.
    ''' </summary>
    Private Sub ConfirmarClasse(ByVal madeira As String, ByVal classe As String)
        AoAbrir(Sub() Forms.Form1.ToolStripButton1.PerformClick(),
                Sub()
                    Forms.Form2.ComboBox1.Text = madeira
                    Forms.Form2.ComboBox2.Text = classe
                    Forms.Form2.ToolStripButton1.PerformClick()
                End Sub)
    End Sub

    ''' <summary>
    ''' Selects the named row of Form3 (none for ""), confirms, then cancels for when the confirm
    ''' left the window open. Returns the number of rows listed.
    ''' </summary>
    Private Function ConfirmarEspecie(ByVal nome As String) As Integer
        Dim grade As DataGridView = Forms.Form3.DataGridView1
        AoAbrir(Sub() Forms.Form1.ToolStripButton2.PerformClick(),
                Sub()
                    ' Clearing first means "" selects no row, and a selection from an earlier run
                    ' doesn't carry over.
                    grade.ClearSelection()
                    For Each linha As DataGridViewRow In grade.Rows
                        If CStr(linha.Cells(0).Value) = nome Then linha.Selected = True
                    Next
                    Forms.Form3.ToolStripButton1.PerformClick()
                    Forms.Form3.ToolStripButton2.PerformClick()
                End Sub)
        Return grade.Rows.Count
    End Function

    <Fact>
    Public Sub SoftwoodClassSetsValuesAndDisablesCategory()
        Forms.Form1.ComboBox3.Enabled = True
        Forms.Form1.ComboBox3.Text = "Primeira Categoria"
        ConfirmarClasse("Conífera", "C 25")
        Assert.Equal({25.0, 5.0, 8500.0, 550.0}, {fc0k, fv0k, Ec0m, map})
        Assert.Equal(25 / 0.77, ft0k, 9)
        Assert.False(Forms.Form1.ComboBox3.Enabled)
        ' Beyond being disabled, the category box is emptied, so no stale category text remains.
        Assert.Equal("", Forms.Form1.ComboBox3.Text)
    End Sub

    <Fact>
    Public Sub HardwoodClassSetsValuesAndEnablesCategory()
        Forms.Form1.ComboBox3.Enabled = False
        Forms.Form1.ComboBox3.Text = "Segunda Categoria"
        ConfirmarClasse("Dicotiledônea", "C 40")
        Assert.Equal({40.0, 6.0, 19500.0, 950.0}, {fc0k, fv0k, Ec0m, map})
        Assert.Equal(40 / 0.77, ft0k, 9)
        Assert.True(Forms.Form1.ComboBox3.Enabled)
        Assert.Equal("Segunda Categoria", Forms.Form1.ComboBox3.Text)
    End Sub

    <Fact>
    Public Sub ClassThatMatchesNoPairLeavesValues()
        ' C 60 confirmed as Conífera matches no pair, so the hardwood C 60 values and the enabled
        ' category stay.
        ConfirmarClasse("Dicotiledônea", "C 60")
        ConfirmarClasse("Conífera", "C 60")
        Assert.Equal({60.0, 8.0, 24500.0, 1000.0}, {fc0k, fv0k, Ec0m, map})
        Assert.Equal(60 / 0.77, ft0k, 9)
        Assert.True(Forms.Form1.ComboBox3.Enabled)
        ConfirmarEspecie("Jatobá")
        ConfirmarClasse("Conífera", "C 60")
        ' After Jatobá, another unmatched pair still leaves the species' ft0k of 157.5 · 0.7.
        Assert.Equal(157.5 * 0.7, ft0k, 9)
    End Sub

    <Fact>
    Public Sub PineFromTableDisablesCategory()
        Forms.Form1.ComboBox3.Enabled = True
        Assert.Equal(50, ConfirmarEspecie("Pinus Taeda"))
        ' Strengths from the table are scaled by 0.7 (44.4 · 0.7 = 31.08), while Ec0m and map are
        ' taken as listed.
        Assert.Equal(44.4 * 0.7, fc0k, 9)
        Assert.Equal(82.8 * 0.7, ft0k, 9)
        Assert.Equal({13304.0, 645.0}, {Ec0m, map})
        Assert.False(Forms.Form1.ComboBox3.Enabled)
        Assert.Equal("", Forms.Form1.ComboBox3.Text)
    End Sub

    <Fact>
    Public Sub HardwoodFromTableEnablesCategory()
        Forms.Form1.ComboBox3.Enabled = False
        ConfirmarEspecie("Jatobá")
        Assert.Equal(93.3 * 0.7, fc0k, 9)
        Assert.Equal(157.5 * 0.7, ft0k, 9)
        Assert.Equal({23607.0, 1074.0}, {Ec0m, map})
        Assert.True(Forms.Form1.ComboBox3.Enabled)
    End Sub

    <Fact>
    Public Sub ConfirmWithNoSpeciesSelectedChangesNothing()
        ConfirmarEspecie("Jatobá")
        ' Disabling the box by hand shows that the confirm with nothing selected leaves the
        ' category state as well as the values.
        Forms.Form1.ComboBox3.Enabled = False
        ConfirmarEspecie("")
        Assert.Equal(93.3 * 0.7, fc0k, 9)
        Assert.Equal({23607.0, 1074.0}, {Ec0m, map})
        Assert.False(Forms.Form1.ComboBox3.Enabled)
    End Sub

End Class
