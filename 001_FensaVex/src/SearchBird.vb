''' <summary>
''' Lets the user pick a bird from a grid of the loft's live birds, sorted by band, and applies the
''' pick according to SearchFor. A Sire or Dam pick is written straight into the current Birds row
''' and saved at once; any other value moves the Birds page to the chosen bird. Load narrows the
''' list to cocks or hens, but ShowOnlyRaceBirds replaces that filter. Closing clears SearchFor, so
''' each caller sets it before showing the window.
''' </summary>
Public Class SearchBird

    ''' <summary>
    ''' What the chosen bird is for: "Sire" or "Dam" makes it the current bird's parent, anything
    ''' else moves the loft's bird record to it. Cleared when the window closes.
    ''' </summary>
    Public SearchFor As String = ""

    Private Sub SearchBird_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Filter As String = ""
        If SearchFor = "Sire" Then Filter = "Sex = 'C'"
        If SearchFor = "Dam" Then Filter = "Sex = 'H'"
        ' Assigned last, this replaces a Sire or Dam filter instead of adding to it, so race birds
        ' of both sexes are listed.
        If ShowOnlyRaceBirds Then Filter = "RaceBird = True"
        DataGridView1.DataSource = New DataView(Form1.DataSet1.Birds, Filter, "BandNo", DataViewRowState.CurrentRows)
        Text = If(SearchFor = "", "Search Bird", "Search " & SearchFor)
    End Sub

    Private Sub SelectBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectBtn.Click, DataGridView1.CellDoubleClick
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' The band is read from the first cell, so the grid's first column must hold BandNo.
        Dim Band As String = DataGridView1.CurrentRow.Cells(0).Value.ToString

        If SearchFor = "Sire" OrElse SearchFor = "Dam" Then
            If Form1.BirdsBindingSource1.Current Is Nothing Then Exit Sub
            CType(Form1.BirdsBindingSource1.Current, DataRowView)(SearchFor) = Band
            ' EndEdit commits the new parent to the row and ResetBindings refreshes Form1's bound
            ' controls before the row is written.
            Form1.BirdsBindingSource1.EndEdit()
            Form1.BirdsBindingSource1.ResetBindings(False)
            Try
                Form1.BirdsTableAdapter.Update(Form1.DataSet1.Birds)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Form1.BirdsBindingSource1.Position = Form1.BirdsBindingSource1.Find("BandNo", Band)
        End If
        Me.Close()
    End Sub

    Private Sub SearchBird_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        SearchFor = ""
    End Sub
End Class
