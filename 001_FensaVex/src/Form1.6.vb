Imports Microsoft.VisualBasic.FileIO
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports FensaVex.Form1

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Empties the 30 ancestor tables S, D, SS ... DDDD and copies into each the Birds row of that
    ''' ancestor of the bird in BandNoTextBox. A slot's first letter is the bird's parent, each next
    ''' letter that bird's parent (SD is the sire's dam); an unknown ancestor leaves its table empty.
    ''' </summary>
    Public Sub GetPedigree()
        Dim Slots As New List(Of String)(New String() {"S", "D"})
        For i = 0 To 13
            Slots.Add(Slots(i) & "S")
            Slots.Add(Slots(i) & "D")
        Next

        For Each Slot In Slots
            DataSet1.Tables(Slot).Clear()
        Next

        For Each Slot In Slots
            Dim ChildBand As String = BandNoTextBox.Text
            Dim Child As String = Slot.Substring(0, Slot.Length - 1)
            If Child <> "" Then
                If DataSet1.Tables(Child).Rows.Count = 0 Then Continue For
                ChildBand = DataSet1.Tables(Child).Rows(0)("BandNo").ToString
            End If

            Dim ChildRow = DataSet1.Birds.FirstOrDefault(Function(b) b("BandNo").ToString = ChildBand)
            If ChildRow Is Nothing Then Continue For

            Dim ParentBand As String = ChildRow(If(Slot.EndsWith("S"), "Sire", "Dam")).ToString
            If ParentBand = "" Then Continue For

            Dim ParentRow = DataSet1.Birds.FirstOrDefault(Function(b) b("BandNo").ToString = ParentBand)
            If ParentRow IsNot Nothing Then DataSet1.Tables(Slot).ImportRow(ParentRow)
        Next
    End Sub

    ''' <summary>
    ''' Recomputes LoftPoints of every race flown from FancierInfo's rating settings, then rewrites
    ''' RacersRatings: one row a bird and season with its races flown and the mean of its points (its
    ''' worst race left out when UseDisgarding is set and it flew more than one).
    ''' </summary>
    Public Sub ReUpdateRatings()
        Dim NormalRatings As Boolean = False
        Dim ToGetPoints As Integer = 0
        Dim UseDisgarding As Boolean = False
        If DataSet1.FancierInfo.Count > 0 Then
            Dim Fancier = DataSet1.FancierInfo(0)
            NormalRatings = Not Fancier.IsNormalRatingsNull AndAlso Fancier.NormalRatings
            If Not Fancier.IsToGetPointsNull Then ToGetPoints = Fancier.ToGetPoints
            UseDisgarding = Not Fancier.IsUseDisgardingNull AndAlso Fancier.UseDisgarding
        End If

        For Each Flown In DataSet1.RacesFlown
            If Flown.RowState = DataRowState.Deleted Then Continue For
            Dim Pos As Integer = If(Flown.IsLoftPosNull, 0, Flown.LoftPos)
            Dim Field As Integer = If(Flown.IsBirdsCompetingNull, 0, Flown.BirdsCompeting)
            If NormalRatings Then
                Flown.LoftPoints = If(Pos >= 1 AndAlso Pos <= ToGetPoints, ToGetPoints - Pos + 1, 0)
            Else
                Flown.LoftPoints = If(Pos >= 1 AndAlso Pos <= Field, 100D * (Field - Pos + 1) / Field, 0)
            End If
        Next

        For Each Rating In DataSet1.RacersRatings.ToList
            Rating.Delete()
        Next

        Dim Seasons = From Flown In DataSet1.RacesFlown Where Flown.RowState <> DataRowState.Deleted
                      Group Flown By Flown.BandNo, Flown.RaceDate.Year Into Races = Group
        For Each Season In Seasons
            Dim Points = (From Flown In Season.Races Select Flown.LoftPoints Order By LoftPoints).ToList
            If UseDisgarding AndAlso Points.Count > 1 Then Points.RemoveAt(0)

            Dim Rating = DataSet1.RacersRatings.NewRacersRatingsRow
            Rating.BandNo = Season.BandNo
            Rating.RatedYear = Season.Year.ToString
            Rating.RacesFlown = CShort(Season.Races.Count)
            Rating.Rating = Points.Average
            Dim Bird = DataSet1.Birds.FirstOrDefault(Function(b) b("BandNo").ToString = Season.BandNo)
            If Bird IsNot Nothing Then
                Rating("Sire") = Bird("Sire")
                Rating("Dam") = Bird("Dam")
            End If
            DataSet1.RacersRatings.AddRacersRatingsRow(Rating)
        Next

        RacesFlownTableAdapter.Update(DataSet1.RacesFlown)
        RacersRatingsTableAdapter.Update(DataSet1.RacersRatings)
    End Sub

End Class
