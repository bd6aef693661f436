Option Strict On
Option Explicit On


<Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Friend NotInheritable Class Settings1
    Inherits Global.System.Configuration.ApplicationSettingsBase
    
    Private Shared defaultInstance As Settings1 = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New Settings1()),Settings1)
    
    Public Shared ReadOnly Property [Default]() As Settings1
        Get
            Return defaultInstance
        End Get
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 20.25pt, style=Bold")>  _
    Public Property LoftNameFont1() As Global.System.Drawing.Font
        Get
            Return CType(Me("LoftNameFont1"),Global.System.Drawing.Font)
        End Get
        Set
            Me("LoftNameFont1") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 14.25pt, style=Bold")>  _
    Public Property LoftNameFont2() As Global.System.Drawing.Font
        Get
            Return CType(Me("LoftNameFont2"),Global.System.Drawing.Font)
        End Get
        Set
            Me("LoftNameFont2") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 8.25pt")>  _
    Public Property PedNotesFont1() As Global.System.Drawing.Font
        Get
            Return CType(Me("PedNotesFont1"),Global.System.Drawing.Font)
        End Get
        Set
            Me("PedNotesFont1") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 8.25pt")>  _
    Public Property PedNotesFont2() As Global.System.Drawing.Font
        Get
            Return CType(Me("PedNotesFont2"),Global.System.Drawing.Font)
        End Get
        Set
            Me("PedNotesFont2") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 6.75pt")>  _
    Public Property PedNotesFont3() As Global.System.Drawing.Font
        Get
            Return CType(Me("PedNotesFont3"),Global.System.Drawing.Font)
        End Get
        Set
            Me("PedNotesFont3") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("LightSteelBlue")>  _
    Public Property HeadingColour() As Global.System.Drawing.Color
        Get
            Return CType(Me("HeadingColour"),Global.System.Drawing.Color)
        End Get
        Set
            Me("HeadingColour") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
    Public Property BodyColour() As Global.System.Drawing.Color
        Get
            Return CType(Me("BodyColour"),Global.System.Drawing.Color)
        End Get
        Set
            Me("BodyColour") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property LiveID() As String
        Get
            Return CType(Me("LiveID"),String)
        End Get
        Set
            Me("LiveID") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property LiveToken() As String
        Get
            Return CType(Me("LiveToken"),String)
        End Get
        Set
            Me("LiveToken") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("https://mypigeons.bradedex.live")>  _
    Public Property LiveURL() As String
        Get
            Return CType(Me("LiveURL"),String)
        End Get
        Set
            Me("LiveURL") = value
        End Set
    End Property
End Class
