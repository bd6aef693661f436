Partial Public Class Form1

    ''' <summary>
    ''' Writes the loft's birds to the file SaveFileDialog1 names and their races flown to
    ''' "name Races.xml" beside it, every column as an element in the order ImportBirdButton_Click
    ''' reads them back, the photos left out.
    ''' </summary>
    Private Sub ExportBirdButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportBirdButton.Click
        SaveFileDialog1.Filter = "xml files (*.xml)|*.xml"
        SaveFileDialog1.DefaultExt = "xml"
        SaveFileDialog1.FileName = "Birds.xml"
        If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub

        Dim FileName As String = SaveFileDialog1.FileName
        Dim RacesFile As String = IO.Path.Combine(IO.Path.GetDirectoryName(FileName), IO.Path.GetFileNameWithoutExtension(FileName) & " Races.xml")
        Try
            ExportTable(DataSet1.Birds, FileName)
            ' With no races there is no races file, and the import takes the birds alone.
            If DataSet1.RacesFlown.Count > 0 Then ExportTable(DataSet1.RacesFlown, RacesFile)
            MsgBox("Export Completed !")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Every value as text, so that no element is left out and each keeps its position: an empty
    ''' value is written as "" (False for a yes/no column), dates as year-month-day.
    ''' </summary>
    Private Sub ExportTable(ByVal Table As DataTable, ByVal FileName As String)
        Dim Export As New DataTable(Table.TableName)
        Dim Columns = (From Column As DataColumn In Table.Columns Where Column.DataType IsNot GetType(Byte()) Select Column).ToList
        For Each Column In Columns
            Export.Columns.Add(Column.ColumnName)
        Next
        For Each Row As DataRow In Table.Rows
            If Row.RowState = DataRowState.Deleted Then Continue For
            Dim Values As New List(Of Object)
            For Each Column In Columns
                Dim Value = Row(Column)
                If Column.DataType Is GetType(Boolean) Then
                    Values.Add(If(Value Is DBNull.Value, "false", CBool(Value).ToString.ToLower))
                ElseIf Value Is DBNull.Value Then
                    Values.Add("")
                ElseIf TypeOf Value Is Date Then
                    Values.Add(CDate(Value).ToString("yyyy-MM-dd"))
                Else
                    Values.Add(Convert.ToString(Value, Globalization.CultureInfo.InvariantCulture))
                End If
            Next
            Export.Rows.Add(Values.ToArray)
        Next
        Dim Loft As New DataSet("Loft")
        Loft.Tables.Add(Export)
        Loft.WriteXml(FileName)
    End Sub

End Class
