' Each test gets a database of its own: a new folder as the DataDirectory, so the program creates
' EldaVexData.sdf there from its schema script on the first connection.
Public Class TestLoft
    Public Shared Function NewDataDirectory() As String
        Dim Folder = Path.Combine(Path.GetTempPath(), "FensaVexTests", Guid.NewGuid.ToString("N"))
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

' Answers the program's message boxes and input boxes while a test runs: each dialog that opens
' is read (its text kept in Messages), given the next typed answer if it asks for text, and closed
' with the given button.
Public Class DialogAnswerer
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Answers As Queue(Of String)
    Private ReadOnly Result As DialogResult
    Private WithEvents Tick As New Timer With {.Interval = 50}

    Public Sub New(ByVal Result As DialogResult, ParamArray Typed() As String)
        Me.Result = Result
        Answers = New Queue(Of String)(Typed)
        Tick.Start()
    End Sub

    Private Sub Tick_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Tick.Tick
        For Each Dialog In Application.OpenForms.Cast(Of Form).ToList
            If Not Dialog.Modal OrElse Dialog.GetType.Assembly Is GetType(FensaVex.Form1).Assembly Then Continue For
            Dim Texts = Dialog.GetType.GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(Dialog))).Where(Function(t) t <> "" AndAlso t <> Dialog.Text)
            Messages.Add(String.Join(" ", Texts.Concat(Dialog.Controls.OfType(Of Label).Select(Function(l) l.Text))))
            Dim Box As Control = Dialog.Controls.OfType(Of TextBox).FirstOrDefault
            If Box Is Nothing Then Box = Dialog.Controls.OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList)
            If Box IsNot Nothing AndAlso Answers.Count > 0 Then Box.Text = Answers.Dequeue
            ' A file dialog takes its name through its own Open or Save button.
            Dim Go = Dialog.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = "Open" OrElse b.Text = "Save")
            If Go IsNot Nothing AndAlso Result <> DialogResult.Cancel Then
                Go.PerformClick()
            Else
                Dialog.DialogResult = If(Box IsNot Nothing AndAlso Result <> DialogResult.Cancel, DialogResult.OK, Result)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Tick.Stop()
        Tick.Dispose()
    End Sub
End Class

' Raises a control's events as focus changes and clicks would, through the control's own On...
' methods, so that the program's handlers run.
Public Class Raise
    ' Returns True when a handler refused the value (e.Cancel).
    Public Shared Function Validating(ByVal Ctl As Control) As Boolean
        Dim e As New System.ComponentModel.CancelEventArgs
        Invoke(Ctl, "OnValidating", e)
        Return e.Cancel
    End Function

    ' Name is Validated, Enter, Leave, Click or another event that takes plain EventArgs.
    Public Shared Sub [Event](ByVal Ctl As Control, ByVal Name As String)
        Invoke(Ctl, "On" & Name, EventArgs.Empty)
    End Sub

    Private Shared Sub Invoke(ByVal Ctl As Control, ByVal Method As String, ByVal e As EventArgs)
        Ctl.GetType.GetMethod(Method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).Invoke(Ctl, New Object() {e})
    End Sub
End Class

' Works one of the program's own windows of the given kind once it shows (a modal one blocks the test).
Public Class FormDriver
    Implements IDisposable

    Public Ran As Boolean
    Private ReadOnly Kind As Type
    Private ReadOnly Drive As Action(Of Form)
    Private WithEvents Tick As New Timer With {.Interval = 50}

    Public Sub New(ByVal Kind As Type, ByVal Drive As Action(Of Form))
        Me.Kind = Kind
        Me.Drive = Drive
        Tick.Start()
    End Sub

    Private Sub Tick_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Tick.Tick
        If Ran Then Exit Sub
        Dim Shown = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType Is Kind AndAlso f.Visible)
        If Shown Is Nothing Then Exit Sub
        Ran = True
        Drive(Shown)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Tick.Stop()
        Tick.Dispose()
    End Sub
End Class
