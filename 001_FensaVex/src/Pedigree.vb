Public Class Pedigree

    ' The ancestor table each group of four labels shows (Label26 to Label29 the first, Label30 to
    ' Label33 the next, and so on: strain, name, colour, band); the first six have notes too.
    Private ReadOnly Slots() As String = {"S", "D", "SS", "SD", "DS", "DD", "SSS", "SSD", "SDS", "SDD", "DSS", "DSD", "DDS", "DDD"}

    Private Sub Pedigree_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowPedigree()
    End Sub

    ''' <summary>
    ''' Shows the bird on Form1's Birds page and three generations of its ancestors, from the
    ''' ancestor tables that Form1.GetPedigree fills; an unknown ancestor stays blank.
    ''' </summary>
    Private Sub ShowPedigree()
        Form1.GetPedigree()
        Dim Bird = TryCast(Form1.BirdsBindingSource1.Current, DataRowView)
        ShowBird(If(Bird Is Nothing, Nothing, Bird.Row), StrainLabel2, BirdNameLabel4, BirdColourLabel2, BandNoLabel5, PedNotesTextBox2)
        FotoBirdPictureBox.Image = PhotoOf(If(Bird Is Nothing, Nothing, Bird.Row))
        Text = "Pedigree of " & BandNoLabel5.Text

        Dim Notes() As TextBox = {TextBox2, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20}
        For i = 0 To Slots.Length - 1
            Dim Group As New List(Of Control)
            For n = 26 + 4 * i To 29 + 4 * i
                Group.Add(Controls("Label" & n))
            Next
            If i < Notes.Length Then Group.Add(Notes(i))
            ShowBird(Ancestor(Slots(i)), Group.ToArray)
        Next
        FotoBirdPictureBox1.Image = PhotoOf(Ancestor("S"))
        PictureBox3.Image = PhotoOf(Ancestor("D"))
    End Sub

    Private Function Ancestor(ByVal Slot As String) As DataRow
        Dim Table = Form1.DataSet1.Tables(Slot)
        Return If(Table.Rows.Count = 0, Nothing, Table.Rows(0))
    End Function

    ' Strain, name, colour, band and notes of the bird, in that order, into the controls given.
    Private Sub ShowBird(ByVal Bird As DataRow, ByVal ParamArray Shows() As Control)
        Dim Columns() As String = {"Strain", "BirdName", "BirdColour", "BandNo", "PedNotes"}
        For c = 0 To Shows.Length - 1
            Shows(c).Text = If(Bird Is Nothing, "", Bird(Columns(c)).ToString)
        Next
    End Sub

    Private Function PhotoOf(ByVal Bird As DataRow) As Image
        If Bird Is Nothing OrElse TypeOf Bird("FotoBird") IsNot Byte() Then Return Nothing
        Return Image.FromStream(New IO.MemoryStream(CType(Bird("FotoBird"), Byte())))
    End Function

    ''' <summary>
    ''' A band clicked shows that bird's own pedigree: the Birds page moves to it and the screen
    ''' fills again.
    ''' </summary>
    Private Sub Band_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BandNoLabel5.Click, Label29.Click, Label33.Click, Label37.Click, Label41.Click, Label45.Click, Label49.Click, Label53.Click, Label57.Click, Label61.Click, Label65.Click, Label69.Click, Label73.Click, Label77.Click, Label81.Click
        Dim Position = Form1.BirdsBindingSource1.Find("BandNo", CType(sender, Label).Text)
        If Position < 0 Then Exit Sub
        Form1.BirdsBindingSource1.Position = Position
        ShowPedigree()
    End Sub

    ' Closed, the screen is let go, so the next one opens afresh on the bird then shown.
    Private Sub Pedigree_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
End Class
