<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmailPedigree
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim WeatherLabel As System.Windows.Forms.Label
        Dim RingNoLabel As System.Windows.Forms.Label
        Dim TrainingPointLabel As System.Windows.Forms.Label
        Me.MailToTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SendCopyCheckBox = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SubjectTextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.MessageTextBox = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.TrainingFlownBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New FensaVex.DataSet1
        Me.UserNameTextBox = New System.Windows.Forms.TextBox
        Me.MailServerTextBox = New System.Windows.Forms.TextBox
        Me.TrainingFlownTableAdapter = New FensaVex.DataSet1TableAdapters.TrainingFlownTableAdapter
        Me.TableAdapterManager = New FensaVex.DataSet1TableAdapters.TableAdapterManager
        Me.Button4 = New System.Windows.Forms.Button
        WeatherLabel = New System.Windows.Forms.Label
        RingNoLabel = New System.Windows.Forms.Label
        TrainingPointLabel = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.TrainingFlownBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WeatherLabel
        '
        WeatherLabel.AutoSize = True
        WeatherLabel.Location = New System.Drawing.Point(60, 19)
        WeatherLabel.Name = "WeatherLabel"
        WeatherLabel.Size = New System.Drawing.Size(99, 13)
        WeatherLabel.TabIndex = 0
        WeatherLabel.Text = "Mail Server (SMTP)"
        '
        'RingNoLabel
        '
        RingNoLabel.AutoSize = True
        RingNoLabel.Location = New System.Drawing.Point(60, 54)
        RingNoLabel.Name = "RingNoLabel"
        RingNoLabel.Size = New System.Drawing.Size(60, 13)
        RingNoLabel.TabIndex = 2
        RingNoLabel.Text = "User Name"
        '
        'TrainingPointLabel
        '
        TrainingPointLabel.AutoSize = True
        TrainingPointLabel.Location = New System.Drawing.Point(60, 89)
        TrainingPointLabel.Name = "TrainingPointLabel"
        TrainingPointLabel.Size = New System.Drawing.Size(53, 13)
        TrainingPointLabel.TabIndex = 4
        TrainingPointLabel.Text = "Password"
        '
        'MailToTextBox
        '
        Me.MailToTextBox.Location = New System.Drawing.Point(148, 15)
        Me.MailToTextBox.Name = "MailToTextBox"
        Me.MailToTextBox.Size = New System.Drawing.Size(380, 20)
        Me.MailToTextBox.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(99, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "To"
        '
        'SendCopyCheckBox
        '
        Me.SendCopyCheckBox.AutoSize = True
        Me.SendCopyCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SendCopyCheckBox.Location = New System.Drawing.Point(99, 46)
        Me.SendCopyCheckBox.Name = "SendCopyCheckBox"
        Me.SendCopyCheckBox.Size = New System.Drawing.Size(69, 17)
        Me.SendCopyCheckBox.TabIndex = 1
        Me.SendCopyCheckBox.Text = "CC to me"
        Me.SendCopyCheckBox.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(9, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 46)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Send"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(9, 70)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'SubjectTextBox
        '
        Me.SubjectTextBox.Location = New System.Drawing.Point(148, 72)
        Me.SubjectTextBox.Name = "SubjectTextBox"
        Me.SubjectTextBox.Size = New System.Drawing.Size(381, 20)
        Me.SubjectTextBox.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(99, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Subject:"
        '
        'MessageTextBox
        '
        Me.MessageTextBox.Location = New System.Drawing.Point(9, 99)
        Me.MessageTextBox.Multiline = True
        Me.MessageTextBox.Name = "MessageTextBox"
        Me.MessageTextBox.Size = New System.Drawing.Size(519, 182)
        Me.MessageTextBox.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(TrainingPointLabel)
        Me.Panel1.Controls.Add(Me.PasswordTextBox)
        Me.Panel1.Controls.Add(RingNoLabel)
        Me.Panel1.Controls.Add(Me.UserNameTextBox)
        Me.Panel1.Controls.Add(WeatherLabel)
        Me.Panel1.Controls.Add(Me.MailServerTextBox)
        Me.Panel1.Location = New System.Drawing.Point(9, 344)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(518, 125)
        Me.Panel1.TabIndex = 11
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(400, 85)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(97, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Accept Settings"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingFlownBindingSource, "TrainingPoint", True))
        Me.PasswordTextBox.Location = New System.Drawing.Point(165, 86)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Size = New System.Drawing.Size(205, 20)
        Me.PasswordTextBox.TabIndex = 2
        Me.PasswordTextBox.UseSystemPasswordChar = True
        '
        'TrainingFlownBindingSource
        '
        Me.TrainingFlownBindingSource.DataMember = "TrainingFlown"
        Me.TrainingFlownBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UserNameTextBox
        '
        Me.UserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingFlownBindingSource, "RingNo", True))
        Me.UserNameTextBox.Location = New System.Drawing.Point(165, 51)
        Me.UserNameTextBox.Name = "UserNameTextBox"
        Me.UserNameTextBox.Size = New System.Drawing.Size(205, 20)
        Me.UserNameTextBox.TabIndex = 1
        '
        'MailServerTextBox
        '
        Me.MailServerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingFlownBindingSource, "Weather", True))
        Me.MailServerTextBox.Location = New System.Drawing.Point(165, 16)
        Me.MailServerTextBox.Name = "MailServerTextBox"
        Me.MailServerTextBox.Size = New System.Drawing.Size(205, 20)
        Me.MailServerTextBox.TabIndex = 0
        '
        'TrainingFlownTableAdapter
        '
        Me.TrainingFlownTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BirdColourTableAdapter = Nothing
        Me.TableAdapterManager.BirdsTableAdapter = Nothing
        Me.TableAdapterManager.BirdStrainTableAdapter = Nothing
        Me.TableAdapterManager.CalendarInfoTableAdapter = Nothing
        Me.TableAdapterManager.EyeColourTableAdapter = Nothing
        Me.TableAdapterManager.FancierInfoTableAdapter = Nothing
        Me.TableAdapterManager.M1RaceInfoTableAdapter = Nothing
        Me.TableAdapterManager.M1RacesFlownTableAdapter = Nothing
        Me.TableAdapterManager.PairRatingsTableAdapter = Nothing
        Me.TableAdapterManager.PairsTableAdapter = Nothing
        Me.TableAdapterManager.RacersRatingsTableAdapter = Nothing
        Me.TableAdapterManager.RacesFlownTableAdapter = Nothing
        Me.TableAdapterManager.RacesTableAdapter = Nothing
        Me.TableAdapterManager.RaceTeamTableAdapter = Nothing
        Me.TableAdapterManager.StockBirdRatingsTableAdapter = Nothing
        Me.TableAdapterManager.TrainingFlightsTableAdapter = Nothing
        Me.TableAdapterManager.TrainingFlownTableAdapter = Me.TrainingFlownTableAdapter
        Me.TableAdapterManager.UpdateOrder = FensaVex.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(9, 294)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(96, 23)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "Email Settings"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'EmailPedigree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(541, 322)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MessageTextBox)
        Me.Controls.Add(Me.SendCopyCheckBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SubjectTextBox)
        Me.Controls.Add(Me.MailToTextBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "EmailPedigree"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Email Pedigree"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TrainingFlownBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MailToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SendCopyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SubjectTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MessageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataSet1 As FensaVex.DataSet1
    Friend WithEvents TrainingFlownBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrainingFlownTableAdapter As FensaVex.DataSet1TableAdapters.TrainingFlownTableAdapter
    Friend WithEvents TableAdapterManager As FensaVex.DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MailServerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
