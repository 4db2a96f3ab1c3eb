Namespace Tipos_de_Madeira_NBR_7190DataSetTableAdapters

    ''' <summary>
    ''' Fills the species table from "Tipos de Madeira NBR 7190.csv" beside the program, which takes
    ''' the place of the original database file: one species a line, fields separated by ";" in the
    ''' grid's column order, numbers with a dot.
    ''' </summary>
    Public Class DicotiledôneasTableAdapter

        Public Property ClearBeforeFill As Boolean

        ''' <summary>
        ''' Returns the number of rows loaded.
        ''' </summary>
        Public Function Fill(ByVal dataTable As Tipos_de_Madeira_NBR_7190DataSet.DicotiledôneasDataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim cultura As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
            Dim linhas() As String = IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Tipos de Madeira NBR 7190.csv"))
            For Each linha As String In linhas
                Dim c() As String = linha.Split(";"c)
                dataTable.AddDicotiledôneasRow(c(0), c(1), Decimal.Parse(c(2), cultura), Decimal.Parse(c(3), cultura), Decimal.Parse(c(4), cultura), Decimal.Parse(c(5), cultura), Decimal.Parse(c(6), cultura), Integer.Parse(c(7), cultura))
            Next
            Return linhas.Length
        End Function

    End Class

End Namespace
