''' <summary>
''' Lets the user pick a wood group and then a strength class, and copies that pair's values into
''' the shared variables fc0k, fv0k, Ec0m and map. Choosing a group in ComboBox1 refills ComboBox2,
''' so the group must be picked before the class. Confirming also enables or disables Form1's
''' ComboBox3, derives ft0k, and closes the form.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Closes without writing any of the shared variables.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the two exact group texts repopulate the list; any other text leaves ComboBox2's items
    ''' as they were.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


        If ComboBox1.Text = "Conífera" Then

            ' Clearing first stops the classes from piling up as duplicates when a group is picked
            ' again.
            ComboBox2.Items.Clear()
            ComboBox2.Items.Add("C 20")
            ComboBox2.Items.Add("C 25")
            ComboBox2.Items.Add("C 30")

        ElseIf ComboBox1.Text = "Dicotiledônea" Then

            ComboBox2.Items.Clear()
            ComboBox2.Items.Add("C 20")
            ComboBox2.Items.Add("C 30")
            ComboBox2.Items.Add("C 40")
            ComboBox2.Items.Add("C 60")

        End If


    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click


        ' Both texts must match one of the seven pairs exactly, e.g. Dicotiledônea with C 40 sets
        ' 40, 6, 19500 and 950.
        If (ComboBox1.Text = "Conífera" And ComboBox2.Text = "C 20") Then

            fc0k = 20
            fv0k = 4
            Ec0m = 3500
            map = 500

            ' Conífera classes disable ComboBox3 and blank its text.
            Form1.ComboBox3.Enabled = False
            Form1.ComboBox3.Text = ""

        ElseIf (ComboBox1.Text = "Conífera" And ComboBox2.Text = "C 25") Then

            fc0k = 25
            fv0k = 5
            Ec0m = 8500
            map = 550

            Form1.ComboBox3.Enabled = False
            Form1.ComboBox3.Text = ""

        ElseIf (ComboBox1.Text = "Conífera" And ComboBox2.Text = "C 30") Then

            fc0k = 30
            fv0k = 6
            Ec0m = 14500
            map = 600

            Form1.ComboBox3.Enabled = False
            Form1.ComboBox3.Text = ""

        ElseIf (ComboBox1.Text = "Dicotiledônea" And ComboBox2.Text = "C 20") Then

            fc0k = 20
            fv0k = 4
            Ec0m = 9500
            map = 650

            ' Dicotiledônea classes re-enable ComboBox3 but keep whatever text it already had.
            Form1.ComboBox3.Enabled = True


        ElseIf (ComboBox1.Text = "Dicotiledônea" And ComboBox2.Text = "C 30") Then

            fc0k = 30
            fv0k = 5
            Ec0m = 14500
            map = 800

            Form1.ComboBox3.Enabled = True

        ElseIf (ComboBox1.Text = "Dicotiledônea" And ComboBox2.Text = "C 40") Then

            fc0k = 40
            fv0k = 6
            Ec0m = 19500
            map = 950

            Form1.ComboBox3.Enabled = True

        ElseIf (ComboBox1.Text = "Dicotiledônea" And ComboBox2.Text = "C 60") Then

            fc0k = 60
            fv0k = 8
            Ec0m = 24500
            map = 1000

            Form1.ComboBox3.Enabled = True

        Else

            ' No pair matched: ft0k, which may come from Form3's table, is left as it is too.
            Me.Close()
            Exit Sub

        End If

        ' Runs on every confirm that matched a pair, e.g. C 30 gives 30 / 0.77 ≈ 38.96.
        ft0k = fc0k / 0.77

        Me.Close()

    End Sub
End Class
