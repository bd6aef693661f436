' Handles Form1 events: a validated temperature is written to each RacesFlown row matching the
' band number and saved, the picture boxes show their image in the Photo dialog, and two buttons
' open Pedigree and Offspring.
Option Strict Off

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub TemperatureTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TemperatureTextBox.Validated

        ' An empty box leaves stored temperatures unchanged rather than writing zero.
        If TemperatureTextBox.Text = "" Then Exit Sub

        Dim query = From Data In DataSet1.RacesFlown Where Data.BandNo = BandNoTextBox.Text
                         Select Data
        Dim count As Integer = query.Count
        If count = 0 Then
            Exit Sub
        End If
        Dim subject As FensaVex.DataSet1.RacesFlownRow
        For Each subject In query
            ' Val reads only the leading number, so "21.5C" stores 21.5 and non-numeric text
            ' stores 0.
            subject.Temperature = Val(TemperatureTextBox.Text)

        Next
        ' EndEdit commits pending bound edits before Update saves the changed rows.
        RacesFlownBindingSource.EndEdit()
        RacesFlownTableAdapter.Update(DataSet1.RacesFlown)

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click


        ' The dialog title shows band number and bird name, separated by spaces.
        Photo.PictureBox1.Image = PictureBox1.Image
        Photo.Text = BandNoTextBox.Text + "      " + BirdNameTextBox.Text
        Photo.ShowDialog()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        Photo.PictureBox1.Image = PictureBox2.Image
        Photo.Text = BandNoTextBox.Text + "      " + BirdNameTextBox.Text
        Photo.ShowDialog()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Pedigree.ShowDialog()

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        ' Sets the offspring parent fields before the Offspring dialog opens.
        OffspringParent = BandNoTextBox.Text
        OffspringParentColour = BirdColourComboBox.Text
        OffspringParentSex = SexTextBox.Text

        Offspring.ShowDialog()
    End Sub

End Class
