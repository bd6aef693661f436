''' <summary>
''' The special contact that the printed pedigree shows instead of the fancier's address
''' (Settings2.SpecialContact) and its email (Settings2.SpecialEmail).
''' </summary>
Public Class SpecialContactInfo

    Private Sub SpecialContactInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SpecialContactTextBox.Text = Settings2.Default.SpecialContact
        SpecialEmailTextBox.Text = Settings2.Default.SpecialEmail
    End Sub

    Private Sub OKBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBtn.Click
        Settings2.Default.SpecialContact = SpecialContactTextBox.Text
        Settings2.Default.SpecialEmail = SpecialEmailTextBox.Text
        Settings2.Default.Save()
        Close()
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        Close()
    End Sub

End Class
