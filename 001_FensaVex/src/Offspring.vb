Public Class Offspring

    ''' <summary>
    ''' Lists, through DataSet1's Offspring table, the birds whose sire (a cock, "C") or dam (a hen,
    ''' "H") is OffspringParent; a parent of neither sex is looked for as both.
    ''' </summary>
    Private Sub Offspring_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Data = Form1.DataSet1
        Data.Offspring.Clear()
        For Each Bird As DataRow In Data.Birds.Select("")
            If OffspringParent <> "" AndAlso (OffspringParentSex <> "H" AndAlso Bird("Sire").ToString = OffspringParent OrElse OffspringParentSex <> "C" AndAlso Bird("Dam").ToString = OffspringParent) Then
                Data.Offspring.ImportRow(Bird)
            End If
        Next
        DataGridView1.DataSource = New DataView(Data.Offspring, "", "BandNo", DataViewRowState.CurrentRows)
        Text = "Offspring of " & OffspringParent & "  " & OffspringParentColour
    End Sub

    ' Closed, the screen is let go, so the next one lists the parent then set.
    Private Sub Offspring_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
End Class
