Imports FensaVex.DataSet1TableAdapters

' The Birds page (TabPage1), through the program's own Form1 as My.Forms holds it.
Public Class BirdsPageTests
    Implements IDisposable

    Private Form As FensaVex.Form1

    Public Sub New()
        Dim Folder = TestLoft.NewDataDirectory()
        Dim Data As New FensaVex.DataSet1
        TestLoft.AddBird(Data, "ZA 24 1", "", "", "C")
        TestLoft.AddBird(Data, "ZA 24 2", "", "", "H")
        TestLoft.AddBird(Data, "ZA 24 3", "ZA 24 1", "ZA 24 2", "C")
        Call New BirdsTableAdapter().Update(Data.Birds)
        Form = FensaVex.My.MyProject.Forms.Form1
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FensaVex.My.MyProject.Forms.Form1 = Nothing
    End Sub

    <Fact>
    Public Sub ShowsTheFirstBird()
        Assert.Equal("ZA 24 1", Form.BandNoTextBox.Text)
    End Sub
End Class
