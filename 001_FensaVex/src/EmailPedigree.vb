''' <summary>
''' Collects mail settings from text boxes into variables defined outside the class, sets SendMail,
''' and closes itself. On load it also fills the TrainingFlown table and, if that table is empty,
''' adds and saves one blank row. Button1 accepts the settings, Button2 cancels, Button3 saves the
''' table and shrinks the form, and Button4 enlarges it again.
''' </summary>
Public Class EmailPedigree

    Private Sub EmailPedigree_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub


    Private Sub EmailPedigree_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TrainingFlownTableAdapter.Fill(Me.DataSet1.TrainingFlown)

        ' If the table is empty, one row is added with a blank ring number, a blank point and the
        ' current time. It is saved at once; if the save fails, the message is shown and the row
        ' stays in the dataset.
        If DataSet1.TrainingFlown.Count = 0 Then
            MsgBox("about to update")
            Dim NewTrainingFlownRec As DataSet1.TrainingFlownRow = DataSet1.TrainingFlown.NewTrainingFlownRow
            NewTrainingFlownRec.RingNo = ""
            NewTrainingFlownRec.TrainingPoint = ""
            NewTrainingFlownRec.TrainingDate = Now
            DataSet1.TrainingFlown.Rows.Add(NewTrainingFlownRec)
            Try
                ' EndEdit commits any edit still open in the binding source, so Update writes it
                ' too.
                Me.TrainingFlownBindingSource.EndEdit()
                Me.TrainingFlownTableAdapter.Update(Me.DataSet1.TrainingFlown)
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally

            End Try
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' SendMail is reset first so every early Exit Sub leaves it False. Fields are checked in
        ' the order To, server, user name, password, and only the first empty one is reported.
        SendMail = False
        EmailTo = MailToTextBox.Text
        CopyToMe = SendCopyCheckBox.Checked
        EmailSubject = SubjectTextBox.Text
        EmailMessage = MessageTextBox.Text
        MailServer = MailServerTextBox.Text
        MailUserName = UserNameTextBox.Text
        MailPassword = PasswordTextBox.Text


        If EmailTo = "" Then
            MsgBox("Mail 'To' Not completed !")
            Exit Sub
        End If
        If MailServer = "" Then
            MsgBox("Mail Server not Set !")
            Exit Sub
        End If
        If MailUserName = "" Then
            MsgBox("Email User Name not Set !")
            Exit Sub
        End If
        If MailPassword = "" Then
            MsgBox("Email Password not Set !")
            Exit Sub
        End If
        SendMail = True
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SendMail = False
        Me.Close()
    End Sub

    Private Sub TrainingFlownBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit push pending control edits into the dataset before UpdateAll writes
        ' every table.
        Me.Validate()
        Me.TrainingFlownBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet1)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Me.TrainingFlownBindingSource.EndEdit()
            Me.TrainingFlownTableAdapter.Update(Me.DataSet1.TrainingFlown)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try

        ' The form shrinks even if the save failed. Width stays at 557 while height switches
        ' between 365 here and 520 in Button4.
        Me.Size = New Size(557, 365)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Size = New Size(557, 520)
    End Sub
End Class
