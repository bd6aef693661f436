<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape21 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape24 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape23 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape22 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents SSSSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SSSDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SSDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SSDDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SDSSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SDSDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SDDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SDDDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSSSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSSDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSDDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DDSSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DDSDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DDDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DDDDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SloganTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog4 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents UserClockComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents HiddenEventNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents RaceTeamBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChangeLetterCasingInPedigreeNotesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Starts as Nothing on every new Form1 and stays Nothing until something assigns it. Reading
    ''' Length or indexing it before then throws NullReferenceException. An array is a reference
    ''' type, so every variable given this value shares one array, and a change through any of them
    ''' shows here too.
    ''' </summary>
    Private lbtVector As Byte()

    ''' <summary>
    ''' Starts as Nothing, not as an empty string. String methods called on it before assignment
    ''' throw. Visual Basic's = operator treats Nothing and "" as equal, so only Is Nothing tells an
    ''' unset value from a blank one.
    ''' </summary>
    Private lscryptoKey As String

    ''' <summary>
    ''' Nothing until assigned, and = cannot separate that from a blank value because Visual Basic
    ''' compares Nothing equal to "". Test with Is Nothing where the difference matters.
    ''' </summary>
    Private Sire As String

    ''' <summary>
    ''' Same rule as Sire: Nothing until assigned, equal to "" under =, and string methods on it
    ''' throw until it is set.
    ''' </summary>
    Private Dam As String

    ''' <summary>
    ''' A Boolean field starts False and is not Shared. Each Form1 instance begins with no recorded
    ''' change, and one instance never sees another's flag.
    ''' </summary>
    Private RatingsHasChanged As Boolean

End Class
