<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Offspring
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

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BandNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BirdNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BirdColourColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SexColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SireColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DamColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CloseBtn As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BandNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BirdNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BirdColourColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SexColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SireColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DamColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CloseBtn = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BandNoColumn, Me.BirdNameColumn, Me.BirdColourColumn, Me.SexColumn, Me.SireColumn, Me.DamColumn})
        Me.DataGridView1.Location = New System.Drawing.Point(8, 8)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(584, 320)
        Me.DataGridView1.TabIndex = 0
        '
        'BandNoColumn
        '
        Me.BandNoColumn.DataPropertyName = "BandNo"
        Me.BandNoColumn.HeaderText = "Band No"
        Me.BandNoColumn.Name = "BandNoColumn"
        '
        'BirdNameColumn
        '
        Me.BirdNameColumn.DataPropertyName = "BirdName"
        Me.BirdNameColumn.HeaderText = "Name"
        Me.BirdNameColumn.Name = "BirdNameColumn"
        '
        'BirdColourColumn
        '
        Me.BirdColourColumn.DataPropertyName = "BirdColour"
        Me.BirdColourColumn.HeaderText = "Colour"
        Me.BirdColourColumn.Name = "BirdColourColumn"
        Me.BirdColourColumn.Width = 60
        '
        'SexColumn
        '
        Me.SexColumn.DataPropertyName = "Sex"
        Me.SexColumn.HeaderText = "Sex"
        Me.SexColumn.Name = "SexColumn"
        Me.SexColumn.Width = 40
        '
        'SireColumn
        '
        Me.SireColumn.DataPropertyName = "Sire"
        Me.SireColumn.HeaderText = "Sire"
        Me.SireColumn.Name = "SireColumn"
        '
        'DamColumn
        '
        Me.DamColumn.DataPropertyName = "Dam"
        Me.DamColumn.HeaderText = "Dam"
        Me.DamColumn.Name = "DamColumn"
        '
        'CloseBtn
        '
        Me.CloseBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseBtn.Location = New System.Drawing.Point(517, 336)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(75, 23)
        Me.CloseBtn.TabIndex = 1
        Me.CloseBtn.Text = "Close"
        Me.CloseBtn.UseVisualStyleBackColor = True
        '
        'Offspring
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseBtn
        Me.ClientSize = New System.Drawing.Size(600, 367)
        Me.Controls.Add(Me.CloseBtn)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Offspring"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Offspring"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
