<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pedigree
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PedNotesTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents StrainLabel2 As System.Windows.Forms.Label
    Friend WithEvents BirdNameLabel4 As System.Windows.Forms.Label
    Friend WithEvents BirdColourLabel2 As System.Windows.Forms.Label
    Friend WithEvents BandNoLabel5 As System.Windows.Forms.Label
    Friend WithEvents FotoBirdPictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents FotoBirdPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents DataSet1 As FensaVex.DataSet1
    Friend WithEvents SBindingSource As System.Windows.Forms.BindingSource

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
        Me.FotoBirdPictureBox = New System.Windows.Forms.PictureBox()
        Me.BandNoLabel5 = New System.Windows.Forms.Label()
        Me.BirdNameLabel4 = New System.Windows.Forms.Label()
        Me.BirdColourLabel2 = New System.Windows.Forms.Label()
        Me.StrainLabel2 = New System.Windows.Forms.Label()
        Me.PedNotesTextBox2 = New System.Windows.Forms.TextBox()
        Me.FotoBirdPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        CType(Me.FotoBirdPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FotoBirdPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FotoBirdPictureBox
        '
        Me.FotoBirdPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FotoBirdPictureBox.Location = New System.Drawing.Point(8, 180)
        Me.FotoBirdPictureBox.Name = "FotoBirdPictureBox"
        Me.FotoBirdPictureBox.Size = New System.Drawing.Size(200, 150)
        Me.FotoBirdPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FotoBirdPictureBox.TabStop = False
        Me.FotoBirdPictureBox.TabIndex = 0
        '
        'BandNoLabel5
        '
        Me.BandNoLabel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BandNoLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandNoLabel5.ForeColor = System.Drawing.Color.Blue
        Me.BandNoLabel5.Location = New System.Drawing.Point(8, 340)
        Me.BandNoLabel5.Name = "BandNoLabel5"
        Me.BandNoLabel5.Size = New System.Drawing.Size(200, 16)
        Me.BandNoLabel5.TabIndex = 1
        '
        'BirdNameLabel4
        '
        Me.BirdNameLabel4.Location = New System.Drawing.Point(8, 356)
        Me.BirdNameLabel4.Name = "BirdNameLabel4"
        Me.BirdNameLabel4.Size = New System.Drawing.Size(200, 16)
        Me.BirdNameLabel4.TabIndex = 2
        '
        'BirdColourLabel2
        '
        Me.BirdColourLabel2.Location = New System.Drawing.Point(8, 372)
        Me.BirdColourLabel2.Name = "BirdColourLabel2"
        Me.BirdColourLabel2.Size = New System.Drawing.Size(200, 16)
        Me.BirdColourLabel2.TabIndex = 3
        '
        'StrainLabel2
        '
        Me.StrainLabel2.Location = New System.Drawing.Point(8, 388)
        Me.StrainLabel2.Name = "StrainLabel2"
        Me.StrainLabel2.Size = New System.Drawing.Size(200, 16)
        Me.StrainLabel2.TabIndex = 4
        '
        'PedNotesTextBox2
        '
        Me.PedNotesTextBox2.Location = New System.Drawing.Point(8, 408)
        Me.PedNotesTextBox2.Multiline = True
        Me.PedNotesTextBox2.Name = "PedNotesTextBox2"
        Me.PedNotesTextBox2.ReadOnly = True
        Me.PedNotesTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PedNotesTextBox2.Size = New System.Drawing.Size(200, 120)
        Me.PedNotesTextBox2.TabIndex = 5
        '
        'FotoBirdPictureBox1
        '
        Me.FotoBirdPictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FotoBirdPictureBox1.Location = New System.Drawing.Point(220, 8)
        Me.FotoBirdPictureBox1.Name = "FotoBirdPictureBox1"
        Me.FotoBirdPictureBox1.Size = New System.Drawing.Size(160, 100)
        Me.FotoBirdPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FotoBirdPictureBox1.TabStop = False
        Me.FotoBirdPictureBox1.TabIndex = 6
        '
        'Label29
        '
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        Me.Label29.Location = New System.Drawing.Point(220, 112)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(200, 16)
        Me.Label29.TabIndex = 7
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(220, 128)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(200, 16)
        Me.Label27.TabIndex = 8
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(220, 144)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(200, 16)
        Me.Label28.TabIndex = 9
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(220, 160)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(200, 16)
        Me.Label26.TabIndex = 10
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(220, 180)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(200, 120)
        Me.TextBox2.TabIndex = 11
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(220, 320)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(160, 100)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.TabIndex = 12
        '
        'Label33
        '
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(220, 424)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(200, 16)
        Me.Label33.TabIndex = 13
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(220, 440)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(200, 16)
        Me.Label31.TabIndex = 14
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(220, 456)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(200, 16)
        Me.Label32.TabIndex = 15
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(220, 472)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(200, 16)
        Me.Label30.TabIndex = 16
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(220, 492)
        Me.TextBox16.Multiline = True
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox16.Size = New System.Drawing.Size(200, 120)
        Me.TextBox16.TabIndex = 17
        '
        'Label37
        '
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Location = New System.Drawing.Point(432, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(200, 16)
        Me.Label37.TabIndex = 18
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(432, 24)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(200, 16)
        Me.Label35.TabIndex = 19
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(432, 40)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(200, 16)
        Me.Label36.TabIndex = 20
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(432, 56)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(200, 16)
        Me.Label34.TabIndex = 21
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(432, 74)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox17.Size = New System.Drawing.Size(200, 80)
        Me.TextBox17.TabIndex = 22
        '
        'Label41
        '
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Blue
        Me.Label41.Location = New System.Drawing.Point(432, 164)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(200, 16)
        Me.Label41.TabIndex = 23
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(432, 180)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(200, 16)
        Me.Label39.TabIndex = 24
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(432, 196)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(200, 16)
        Me.Label40.TabIndex = 25
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(432, 212)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(200, 16)
        Me.Label38.TabIndex = 26
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(432, 230)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox18.Size = New System.Drawing.Size(200, 80)
        Me.TextBox18.TabIndex = 27
        '
        'Label45
        '
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Blue
        Me.Label45.Location = New System.Drawing.Point(432, 320)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(200, 16)
        Me.Label45.TabIndex = 28
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(432, 336)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(200, 16)
        Me.Label43.TabIndex = 29
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(432, 352)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(200, 16)
        Me.Label44.TabIndex = 30
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(432, 368)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(200, 16)
        Me.Label42.TabIndex = 31
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(432, 386)
        Me.TextBox19.Multiline = True
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox19.Size = New System.Drawing.Size(200, 80)
        Me.TextBox19.TabIndex = 32
        '
        'Label49
        '
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Blue
        Me.Label49.Location = New System.Drawing.Point(432, 476)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(200, 16)
        Me.Label49.TabIndex = 33
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(432, 492)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(200, 16)
        Me.Label47.TabIndex = 34
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(432, 508)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(200, 16)
        Me.Label48.TabIndex = 35
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(432, 524)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(200, 16)
        Me.Label46.TabIndex = 36
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(432, 542)
        Me.TextBox20.Multiline = True
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox20.Size = New System.Drawing.Size(200, 80)
        Me.TextBox20.TabIndex = 37
        '
        'Label53
        '
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Blue
        Me.Label53.Location = New System.Drawing.Point(644, 8)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(200, 16)
        Me.Label53.TabIndex = 38
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(644, 24)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(200, 16)
        Me.Label51.TabIndex = 39
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(644, 40)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(200, 16)
        Me.Label52.TabIndex = 40
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(644, 56)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(200, 16)
        Me.Label50.TabIndex = 41
        '
        'Label57
        '
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Blue
        Me.Label57.Location = New System.Drawing.Point(644, 86)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(200, 16)
        Me.Label57.TabIndex = 42
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(644, 102)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(200, 16)
        Me.Label55.TabIndex = 43
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(644, 118)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(200, 16)
        Me.Label56.TabIndex = 44
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(644, 134)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(200, 16)
        Me.Label54.TabIndex = 45
        '
        'Label61
        '
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Blue
        Me.Label61.Location = New System.Drawing.Point(644, 164)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(200, 16)
        Me.Label61.TabIndex = 46
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(644, 180)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(200, 16)
        Me.Label59.TabIndex = 47
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(644, 196)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(200, 16)
        Me.Label60.TabIndex = 48
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(644, 212)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(200, 16)
        Me.Label58.TabIndex = 49
        '
        'Label65
        '
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Blue
        Me.Label65.Location = New System.Drawing.Point(644, 242)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(200, 16)
        Me.Label65.TabIndex = 50
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(644, 258)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(200, 16)
        Me.Label63.TabIndex = 51
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(644, 274)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(200, 16)
        Me.Label64.TabIndex = 52
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(644, 290)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(200, 16)
        Me.Label62.TabIndex = 53
        '
        'Label69
        '
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Blue
        Me.Label69.Location = New System.Drawing.Point(644, 320)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(200, 16)
        Me.Label69.TabIndex = 54
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(644, 336)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(200, 16)
        Me.Label67.TabIndex = 55
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(644, 352)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(200, 16)
        Me.Label68.TabIndex = 56
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(644, 368)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(200, 16)
        Me.Label66.TabIndex = 57
        '
        'Label73
        '
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Blue
        Me.Label73.Location = New System.Drawing.Point(644, 398)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(200, 16)
        Me.Label73.TabIndex = 58
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(644, 414)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(200, 16)
        Me.Label71.TabIndex = 59
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(644, 430)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(200, 16)
        Me.Label72.TabIndex = 60
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(644, 446)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(200, 16)
        Me.Label70.TabIndex = 61
        '
        'Label77
        '
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Blue
        Me.Label77.Location = New System.Drawing.Point(644, 476)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(200, 16)
        Me.Label77.TabIndex = 62
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(644, 492)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(200, 16)
        Me.Label75.TabIndex = 63
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(644, 508)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(200, 16)
        Me.Label76.TabIndex = 64
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(644, 524)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(200, 16)
        Me.Label74.TabIndex = 65
        '
        'Label81
        '
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Blue
        Me.Label81.Location = New System.Drawing.Point(644, 554)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(200, 16)
        Me.Label81.TabIndex = 66
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(644, 570)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(200, 16)
        Me.Label79.TabIndex = 67
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(644, 586)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(200, 16)
        Me.Label80.TabIndex = 68
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(644, 602)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(200, 16)
        Me.Label78.TabIndex = 69
        '
        'Pedigree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(852, 632)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.FotoBirdPictureBox1)
        Me.Controls.Add(Me.PedNotesTextBox2)
        Me.Controls.Add(Me.StrainLabel2)
        Me.Controls.Add(Me.BirdColourLabel2)
        Me.Controls.Add(Me.BirdNameLabel4)
        Me.Controls.Add(Me.BandNoLabel5)
        Me.Controls.Add(Me.FotoBirdPictureBox)
        Me.Name = "Pedigree"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pedigree"
        CType(Me.FotoBirdPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FotoBirdPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
