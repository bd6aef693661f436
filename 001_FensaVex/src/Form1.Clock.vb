' The Clock page (TabPage7): races loaded from the race clock's Excel file, their clocked birds,
' the history report.
'
' The clock's file (.xlsx), first sheet: A1 the clock's name as UserClockComboBox offers it;
' B2 the event number, B3 the race type, B4 the date flown; row 6 the headings Band No,
' Clock Date, Clock Time, Colour, Sex, Position; from row 7 one clocked bird a row, up to the
' first row without a band number.
Partial Public Class Form1

    ''' <summary>
    ''' Reads one race from the chosen clock's file into M1RacesFlown and its birds into M1RaceInfo,
    ''' and saves both. A file that is not the clock's, or a race already loaded, adds nothing.
    ''' </summary>
    Private Sub UpdateM1HistoryBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateM1HistoryBtn.Click
        If Settings2.Default.ClockUsed = "" Then
            MsgBox("you have to select the clock you use !")
            Exit Sub
        End If
        If OpenFileDialog4.ShowDialog() <> DialogResult.OK Then Exit Sub

        Dim XL As New Microsoft.Office.Interop.Excel.Application
        Dim Book As Microsoft.Office.Interop.Excel.Workbook
        Try
            Book = XL.Workbooks.Open(OpenFileDialog4.FileName)
        Catch ex As System.Runtime.InteropServices.COMException
            XL.Quit()
            MsgBox("This is not a " & Settings2.Default.ClockUsed & " XL File !")
            Exit Sub
        End Try
        Dim Sheet As Microsoft.Office.Interop.Excel.Worksheet = Book.Worksheets(1)

        If Sheet.Cells(1, 1).Text <> Settings2.Default.ClockUsed Then
            MsgBox("This is not a " & Settings2.Default.ClockUsed & " XL File !")
        ElseIf DataSet1.M1RacesFlown.FindByEventNo(Sheet.Cells(2, 2).Value) IsNot Nothing Then
            MsgBox("Event " & Sheet.Cells(2, 2).Text & " has already been loaded.")
        Else
            Try
                Dim Race = DataSet1.M1RacesFlown.AddM1RacesFlownRow(Sheet.Cells(3, 2).Text, CDate(Sheet.Cells(4, 2).Value), Sheet.Cells(2, 2).Value)
                Dim Row = 7
                Do While Sheet.Cells(Row, 1).Text <> ""
                    DataSet1.M1RaceInfo.AddM1RaceInfoRow(Sheet.Cells(Row, 1).Text, Sheet.Cells(Row, 2).Text, Sheet.Cells(Row, 3).Text,
                        Sheet.Cells(Row, 4).Text, Sheet.Cells(Row, 5).Text, Sheet.Cells(Row, 6).Value, Race)
                    Row += 1
                Loop
                M1RacesFlownTableAdapter.Update(DataSet1.M1RacesFlown)
                M1RaceInfoTableAdapter.Update(DataSet1.M1RaceInfo)
                M1RacesFlownBindingSource.Position = M1RacesFlownBindingSource.Find("EventNo", Race.EventNo)
            Catch ex As Exception
                ' A value its column can't hold loads nothing of the race.
                DataSet1.M1RaceInfo.RejectChanges()
                DataSet1.M1RacesFlown.RejectChanges()
                MsgBox(ex.Message)
            End Try
        End If

        Book.Close(False)
        XL.Quit()
    End Sub

    ' The history of every race loaded from the clock.
    Private Sub PrintM1HistoryRprtBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintM1HistoryRprtBtn.Click
        M1HistoryReport.SetDataSource(DataSet1)
        ShowReport(M1HistoryReport)
    End Sub

    ' The history report for the selected race only.
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If HiddenEventNoTextBox.Text = "" Then Exit Sub
        M1HistoryReport.SetDataSource(DataSet1)
        ShowReport(M1HistoryReport, "{M1RaceInfo.EventNo} = " & HiddenEventNoTextBox.Text)
    End Sub

    ' Shows (or hides again) how to load a race: the layout of the clock's file.
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        RichTextBox1.Text = "Loading a race from the " & Settings2.Default.ClockUsed & " clock" & vbLf & vbLf &
            "Save the race from the clock as an Excel (.xlsx) file laid out like this (first sheet):" & vbLf &
            "  A1: the clock's name, as chosen above (" & Settings2.Default.ClockUsed & ")" & vbLf &
            "  B2: the event number" & vbLf &
            "  B3: the race type" & vbLf &
            "  B4: the date flown" & vbLf &
            "  Row 6: Band No, Clock Date, Clock Time, Colour, Sex, Position" & vbLf &
            "  From row 7: one clocked bird a row" & vbLf & vbLf &
            "Then click the Load button and choose the file. A race already loaded is not loaded again."
        RichTextBox1.Visible = Not RichTextBox1.Visible
    End Sub

End Class
