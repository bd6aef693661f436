' Each test gets a database of its own: a new folder as the DataDirectory, so the program creates
' EldaVexData.sdf there from its schema script on the first connection.
Public Class TestLoft
    Public Shared Function NewDataDirectory() As String
        Dim Folder = Path.Combine(Path.GetTempPath(), "FensaVexTest" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Return Folder
    End Function

    Public Shared Function AddBird(ByVal Data As FensaVex.DataSet1, ByVal Band As String, Optional ByVal Sire As String = "", Optional ByVal Dam As String = "", Optional ByVal Sex As String = "C") As FensaVex.DataSet1.BirdsRow
        Dim Bird = Data.Birds.NewBirdsRow
        Bird.RingNo = Band
        Bird.RingLetters = "ZA"
        Bird.RingYear = "24"
        Bird.RingNoVal = Data.Birds.Count + 1
        Bird.BandNo = Band
        Bird.Sire = Sire
        Bird.Dam = Dam
        Bird.Sex = Sex
        Bird.BirdColour = "BC"
        Bird.RaceBird = True
        Data.Birds.AddBirdsRow(Bird)
        Return Bird
    End Function
End Class
