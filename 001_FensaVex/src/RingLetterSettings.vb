''' <summary>
''' Sets the abbreviation that the live basketing service gives each of the loft's ring letters
''' (Birds.LettersAbrev of every bird with those letters).
''' </summary>
Public Class RingLetterSettings

    Private Sub RingLetterSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.Rows.Clear()
        ' Deleted rows are dropped first, because reading a deleted DataRow's fields throws.
        Dim Birds = Form1.DataSet1.Birds.Where(Function(b) b.RowState <> DataRowState.Deleted).ToList
        For Each Letters In Birds.Select(Function(b) b.RingLetters).Distinct.OrderBy(Function(l) l)
            ' Each distinct ring letter gets one grid row, sorted, showing the abbreviation of the
            ' first bird with those letters. If two ZA birds hold different abbreviations, only
            ' the first one's is shown.
            DataGridView1.Rows.Add(Letters, Birds.First(Function(b) b.RingLetters = Letters).LettersAbrev)
        Next
    End Sub

    Private Sub SaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn.Click
        ' EndEdit commits the cell still being edited, so its typed value is read below.
        DataGridView1.EndEdit()
        For Each Row As DataGridViewRow In DataGridView1.Rows
            For Each Bird In Form1.DataSet1.Birds.Where(Function(b) b.RowState <> DataRowState.Deleted AndAlso b.RingLetters = CStr(Row.Cells(0).Value))
                ' Every live bird with the row's letters gets the value trimmed and upper-cased,
                ' so " za " becomes "ZA".
                Bird.LettersAbrev = Trim(CStr(Row.Cells(1).Value)).ToUpper
            Next
        Next
        ' A failed save shows its message and the window still closes.
        Try
            Form1.BirdsTableAdapter.Update(Form1.DataSet1.Birds)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.Close()
    End Sub
End Class
