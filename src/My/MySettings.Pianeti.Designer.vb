Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti0X() As String
            Get
                Return CType(Me("MappaDeiPianeti0X"),String)
            End Get
            Set
                Me("MappaDeiPianeti0X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti1X() As String
            Get
                Return CType(Me("MappaDeiPianeti1X"),String)
            End Get
            Set
                Me("MappaDeiPianeti1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti2X() As String
            Get
                Return CType(Me("MappaDeiPianeti2X"),String)
            End Get
            Set
                Me("MappaDeiPianeti2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti3X() As String
            Get
                Return CType(Me("MappaDeiPianeti3X"),String)
            End Get
            Set
                Me("MappaDeiPianeti3X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti4X() As String
            Get
                Return CType(Me("MappaDeiPianeti4X"),String)
            End Get
            Set
                Me("MappaDeiPianeti4X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti5X() As String
            Get
                Return CType(Me("MappaDeiPianeti5X"),String)
            End Get
            Set
                Me("MappaDeiPianeti5X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti6X() As String
            Get
                Return CType(Me("MappaDeiPianeti6X"),String)
            End Get
            Set
                Me("MappaDeiPianeti6X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti7X() As String
            Get
                Return CType(Me("MappaDeiPianeti7X"),String)
            End Get
            Set
                Me("MappaDeiPianeti7X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti8X() As String
            Get
                Return CType(Me("MappaDeiPianeti8X"),String)
            End Get
            Set
                Me("MappaDeiPianeti8X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti9X() As String
            Get
                Return CType(Me("MappaDeiPianeti9X"),String)
            End Get
            Set
                Me("MappaDeiPianeti9X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti10X() As String
            Get
                Return CType(Me("MappaDeiPianeti10X"),String)
            End Get
            Set
                Me("MappaDeiPianeti10X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti11X() As String
            Get
                Return CType(Me("MappaDeiPianeti11X"),String)
            End Get
            Set
                Me("MappaDeiPianeti11X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti12X() As String
            Get
                Return CType(Me("MappaDeiPianeti12X"),String)
            End Get
            Set
                Me("MappaDeiPianeti12X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti13X() As String
            Get
                Return CType(Me("MappaDeiPianeti13X"),String)
            End Get
            Set
                Me("MappaDeiPianeti13X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti14X() As String
            Get
                Return CType(Me("MappaDeiPianeti14X"),String)
            End Get
            Set
                Me("MappaDeiPianeti14X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti15X() As String
            Get
                Return CType(Me("MappaDeiPianeti15X"),String)
            End Get
            Set
                Me("MappaDeiPianeti15X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti16X() As String
            Get
                Return CType(Me("MappaDeiPianeti16X"),String)
            End Get
            Set
                Me("MappaDeiPianeti16X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti17X() As String
            Get
                Return CType(Me("MappaDeiPianeti17X"),String)
            End Get
            Set
                Me("MappaDeiPianeti17X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti18X() As String
            Get
                Return CType(Me("MappaDeiPianeti18X"),String)
            End Get
            Set
                Me("MappaDeiPianeti18X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti19X() As String
            Get
                Return CType(Me("MappaDeiPianeti19X"),String)
            End Get
            Set
                Me("MappaDeiPianeti19X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti20X() As String
            Get
                Return CType(Me("MappaDeiPianeti20X"),String)
            End Get
            Set
                Me("MappaDeiPianeti20X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti21X() As String
            Get
                Return CType(Me("MappaDeiPianeti21X"),String)
            End Get
            Set
                Me("MappaDeiPianeti21X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti22X() As String
            Get
                Return CType(Me("MappaDeiPianeti22X"),String)
            End Get
            Set
                Me("MappaDeiPianeti22X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti23X() As String
            Get
                Return CType(Me("MappaDeiPianeti23X"),String)
            End Get
            Set
                Me("MappaDeiPianeti23X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti24X() As String
            Get
                Return CType(Me("MappaDeiPianeti24X"),String)
            End Get
            Set
                Me("MappaDeiPianeti24X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti25X() As String
            Get
                Return CType(Me("MappaDeiPianeti25X"),String)
            End Get
            Set
                Me("MappaDeiPianeti25X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti26X() As String
            Get
                Return CType(Me("MappaDeiPianeti26X"),String)
            End Get
            Set
                Me("MappaDeiPianeti26X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti27X() As String
            Get
                Return CType(Me("MappaDeiPianeti27X"),String)
            End Get
            Set
                Me("MappaDeiPianeti27X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti28X() As String
            Get
                Return CType(Me("MappaDeiPianeti28X"),String)
            End Get
            Set
                Me("MappaDeiPianeti28X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti29X() As String
            Get
                Return CType(Me("MappaDeiPianeti29X"),String)
            End Get
            Set
                Me("MappaDeiPianeti29X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti30X() As String
            Get
                Return CType(Me("MappaDeiPianeti30X"),String)
            End Get
            Set
                Me("MappaDeiPianeti30X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti31X() As String
            Get
                Return CType(Me("MappaDeiPianeti31X"),String)
            End Get
            Set
                Me("MappaDeiPianeti31X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti32X() As String
            Get
                Return CType(Me("MappaDeiPianeti32X"),String)
            End Get
            Set
                Me("MappaDeiPianeti32X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti33X() As String
            Get
                Return CType(Me("MappaDeiPianeti33X"),String)
            End Get
            Set
                Me("MappaDeiPianeti33X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti34X() As String
            Get
                Return CType(Me("MappaDeiPianeti34X"),String)
            End Get
            Set
                Me("MappaDeiPianeti34X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti35X() As String
            Get
                Return CType(Me("MappaDeiPianeti35X"),String)
            End Get
            Set
                Me("MappaDeiPianeti35X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti36X() As String
            Get
                Return CType(Me("MappaDeiPianeti36X"),String)
            End Get
            Set
                Me("MappaDeiPianeti36X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti37X() As String
            Get
                Return CType(Me("MappaDeiPianeti37X"),String)
            End Get
            Set
                Me("MappaDeiPianeti37X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti38X() As String
            Get
                Return CType(Me("MappaDeiPianeti38X"),String)
            End Get
            Set
                Me("MappaDeiPianeti38X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti39X() As String
            Get
                Return CType(Me("MappaDeiPianeti39X"),String)
            End Get
            Set
                Me("MappaDeiPianeti39X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti40X() As String
            Get
                Return CType(Me("MappaDeiPianeti40X"),String)
            End Get
            Set
                Me("MappaDeiPianeti40X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti41X() As String
            Get
                Return CType(Me("MappaDeiPianeti41X"),String)
            End Get
            Set
                Me("MappaDeiPianeti41X") = value
            End Set
        End Property
    End Class
End Namespace
