Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property BrowserSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("BrowserSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("BrowserSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property BrowserLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("BrowserLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("BrowserLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Normal")>  _
        Public Property BrowserState() As Global.System.Windows.Forms.FormWindowState
            Get
                Return CType(Me("BrowserState"),Global.System.Windows.Forms.FormWindowState)
            End Get
            Set
                Me("BrowserState") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CalcCompactMode() As Boolean
            Get
                Return CType(Me("CalcCompactMode"),Boolean)
            End Get
            Set
                Me("CalcCompactMode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CalcShowTape() As Boolean
            Get
                Return CType(Me("CalcShowTape"),Boolean)
            End Get
            Set
                Me("CalcShowTape") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CalcCopyAsDecimal() As Boolean
            Get
                Return CType(Me("CalcCopyAsDecimal"),Boolean)
            End Get
            Set
                Me("CalcCopyAsDecimal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CalcKeepOnTop() As Boolean
            Get
                Return CType(Me("CalcKeepOnTop"),Boolean)
            End Get
            Set
                Me("CalcKeepOnTop") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CalcDisableNumpadUnits() As Boolean
            Get
                Return CType(Me("CalcDisableNumpadUnits"),Boolean)
            End Get
            Set
                Me("CalcDisableNumpadUnits") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CalcUnits() As Integer
            Get
                Return CType(Me("CalcUnits"),Integer)
            End Get
            Set
                Me("CalcUnits") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("16")>  _
        Public Property CalcRound() As Integer
            Get
                Return CType(Me("CalcRound"),Integer)
            End Get
            Set
                Me("CalcRound") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CalcLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("CalcLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CalcLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CalcSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("CalcSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CalcSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property ToolboxLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("ToolboxLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("ToolboxLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property ToolboxSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("ToolboxSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("ToolboxSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Shapes.mdb")>  _
        Public ReadOnly Property ShapesConnectionString() As String
            Get
                Return CType(Me("ShapesConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=sales%40toolvendor" & _ 
            "%2eexample&item_name=DorreLia%2ecom%20Suite&item_number=1&no_shipping=0&no_note=1&" & _ 
            "tax=0&currency_code=USD&lc=US&bn=PP%2dDonationsBF&charset=UTF%2d8")>  _
        Public ReadOnly Property PayPalUrl() As String
            Get
                Return CType(Me("PayPalUrl"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.metalhub.example")>  _
        Public ReadOnly Property DorreLiaURL() As String
            Get
                Return CType(Me("DorreLiaURL"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.telrenix.com")>  _
        Public ReadOnly Property LinksURL() As String
            Get
                Return CType(Me("LinksURL"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL1() As String
            Get
                Return CType(Me("InstURL1"),String)
            End Get
            Set
                Me("InstURL1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL2() As String
            Get
                Return CType(Me("InstURL2"),String)
            End Get
            Set
                Me("InstURL2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL3() As String
            Get
                Return CType(Me("InstURL3"),String)
            End Get
            Set
                Me("InstURL3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL4() As String
            Get
                Return CType(Me("InstURL4"),String)
            End Get
            Set
                Me("InstURL4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL5() As String
            Get
                Return CType(Me("InstURL5"),String)
            End Get
            Set
                Me("InstURL5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL6() As String
            Get
                Return CType(Me("InstURL6"),String)
            End Get
            Set
                Me("InstURL6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL7() As String
            Get
                Return CType(Me("InstURL7"),String)
            End Get
            Set
                Me("InstURL7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL8() As String
            Get
                Return CType(Me("InstURL8"),String)
            End Get
            Set
                Me("InstURL8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL9() As String
            Get
                Return CType(Me("InstURL9"),String)
            End Get
            Set
                Me("InstURL9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL10() As String
            Get
                Return CType(Me("InstURL10"),String)
            End Get
            Set
                Me("InstURL10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL11() As String
            Get
                Return CType(Me("InstURL11"),String)
            End Get
            Set
                Me("InstURL11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL12() As String
            Get
                Return CType(Me("InstURL12"),String)
            End Get
            Set
                Me("InstURL12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL13() As String
            Get
                Return CType(Me("InstURL13"),String)
            End Get
            Set
                Me("InstURL13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL14() As String
            Get
                Return CType(Me("InstURL14"),String)
            End Get
            Set
                Me("InstURL14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL15() As String
            Get
                Return CType(Me("InstURL15"),String)
            End Get
            Set
                Me("InstURL15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL16() As String
            Get
                Return CType(Me("InstURL16"),String)
            End Get
            Set
                Me("InstURL16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL17() As String
            Get
                Return CType(Me("InstURL17"),String)
            End Get
            Set
                Me("InstURL17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL18() As String
            Get
                Return CType(Me("InstURL18"),String)
            End Get
            Set
                Me("InstURL18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstURL19() As String
            Get
                Return CType(Me("InstURL19"),String)
            End Get
            Set
                Me("InstURL19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.metalhub.example/2002/adopps/suite.cfm")>  _
        Public Property InstURL20() As String
            Get
                Return CType(Me("InstURL20"),String)
            End Get
            Set
                Me("InstURL20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL1() As String
            Get
                Return CType(Me("SuppURL1"),String)
            End Get
            Set
                Me("SuppURL1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL2() As String
            Get
                Return CType(Me("SuppURL2"),String)
            End Get
            Set
                Me("SuppURL2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL3() As String
            Get
                Return CType(Me("SuppURL3"),String)
            End Get
            Set
                Me("SuppURL3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL4() As String
            Get
                Return CType(Me("SuppURL4"),String)
            End Get
            Set
                Me("SuppURL4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL5() As String
            Get
                Return CType(Me("SuppURL5"),String)
            End Get
            Set
                Me("SuppURL5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL6() As String
            Get
                Return CType(Me("SuppURL6"),String)
            End Get
            Set
                Me("SuppURL6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL7() As String
            Get
                Return CType(Me("SuppURL7"),String)
            End Get
            Set
                Me("SuppURL7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL8() As String
            Get
                Return CType(Me("SuppURL8"),String)
            End Get
            Set
                Me("SuppURL8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL9() As String
            Get
                Return CType(Me("SuppURL9"),String)
            End Get
            Set
                Me("SuppURL9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL10() As String
            Get
                Return CType(Me("SuppURL10"),String)
            End Get
            Set
                Me("SuppURL10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL11() As String
            Get
                Return CType(Me("SuppURL11"),String)
            End Get
            Set
                Me("SuppURL11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL12() As String
            Get
                Return CType(Me("SuppURL12"),String)
            End Get
            Set
                Me("SuppURL12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL13() As String
            Get
                Return CType(Me("SuppURL13"),String)
            End Get
            Set
                Me("SuppURL13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL14() As String
            Get
                Return CType(Me("SuppURL14"),String)
            End Get
            Set
                Me("SuppURL14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL15() As String
            Get
                Return CType(Me("SuppURL15"),String)
            End Get
            Set
                Me("SuppURL15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL16() As String
            Get
                Return CType(Me("SuppURL16"),String)
            End Get
            Set
                Me("SuppURL16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL17() As String
            Get
                Return CType(Me("SuppURL17"),String)
            End Get
            Set
                Me("SuppURL17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL18() As String
            Get
                Return CType(Me("SuppURL18"),String)
            End Get
            Set
                Me("SuppURL18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SuppURL19() As String
            Get
                Return CType(Me("SuppURL19"),String)
            End Get
            Set
                Me("SuppURL19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.metalhub.example/2002/adopps/suite.cfm")>  _
        Public Property SuppURL20() As String
            Get
                Return CType(Me("SuppURL20"),String)
            End Get
            Set
                Me("SuppURL20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL1() As String
            Get
                Return CType(Me("SoftURL1"),String)
            End Get
            Set
                Me("SoftURL1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL2() As String
            Get
                Return CType(Me("SoftURL2"),String)
            End Get
            Set
                Me("SoftURL2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL3() As String
            Get
                Return CType(Me("SoftURL3"),String)
            End Get
            Set
                Me("SoftURL3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL4() As String
            Get
                Return CType(Me("SoftURL4"),String)
            End Get
            Set
                Me("SoftURL4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL5() As String
            Get
                Return CType(Me("SoftURL5"),String)
            End Get
            Set
                Me("SoftURL5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL6() As String
            Get
                Return CType(Me("SoftURL6"),String)
            End Get
            Set
                Me("SoftURL6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL7() As String
            Get
                Return CType(Me("SoftURL7"),String)
            End Get
            Set
                Me("SoftURL7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL8() As String
            Get
                Return CType(Me("SoftURL8"),String)
            End Get
            Set
                Me("SoftURL8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL9() As String
            Get
                Return CType(Me("SoftURL9"),String)
            End Get
            Set
                Me("SoftURL9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL10() As String
            Get
                Return CType(Me("SoftURL10"),String)
            End Get
            Set
                Me("SoftURL10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL11() As String
            Get
                Return CType(Me("SoftURL11"),String)
            End Get
            Set
                Me("SoftURL11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL12() As String
            Get
                Return CType(Me("SoftURL12"),String)
            End Get
            Set
                Me("SoftURL12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL13() As String
            Get
                Return CType(Me("SoftURL13"),String)
            End Get
            Set
                Me("SoftURL13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL14() As String
            Get
                Return CType(Me("SoftURL14"),String)
            End Get
            Set
                Me("SoftURL14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL15() As String
            Get
                Return CType(Me("SoftURL15"),String)
            End Get
            Set
                Me("SoftURL15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL16() As String
            Get
                Return CType(Me("SoftURL16"),String)
            End Get
            Set
                Me("SoftURL16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL17() As String
            Get
                Return CType(Me("SoftURL17"),String)
            End Get
            Set
                Me("SoftURL17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL18() As String
            Get
                Return CType(Me("SoftURL18"),String)
            End Get
            Set
                Me("SoftURL18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoftURL19() As String
            Get
                Return CType(Me("SoftURL19"),String)
            End Get
            Set
                Me("SoftURL19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.metalhub.example/2002/adopps/suite.cfm")>  _
        Public Property SoftURL20() As String
            Get
                Return CType(Me("SoftURL20"),String)
            End Get
            Set
                Me("SoftURL20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL1() As String
            Get
                Return CType(Me("OthrURL1"),String)
            End Get
            Set
                Me("OthrURL1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL2() As String
            Get
                Return CType(Me("OthrURL2"),String)
            End Get
            Set
                Me("OthrURL2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL3() As String
            Get
                Return CType(Me("OthrURL3"),String)
            End Get
            Set
                Me("OthrURL3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL4() As String
            Get
                Return CType(Me("OthrURL4"),String)
            End Get
            Set
                Me("OthrURL4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL5() As String
            Get
                Return CType(Me("OthrURL5"),String)
            End Get
            Set
                Me("OthrURL5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL6() As String
            Get
                Return CType(Me("OthrURL6"),String)
            End Get
            Set
                Me("OthrURL6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL7() As String
            Get
                Return CType(Me("OthrURL7"),String)
            End Get
            Set
                Me("OthrURL7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL8() As String
            Get
                Return CType(Me("OthrURL8"),String)
            End Get
            Set
                Me("OthrURL8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL9() As String
            Get
                Return CType(Me("OthrURL9"),String)
            End Get
            Set
                Me("OthrURL9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL10() As String
            Get
                Return CType(Me("OthrURL10"),String)
            End Get
            Set
                Me("OthrURL10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL11() As String
            Get
                Return CType(Me("OthrURL11"),String)
            End Get
            Set
                Me("OthrURL11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL12() As String
            Get
                Return CType(Me("OthrURL12"),String)
            End Get
            Set
                Me("OthrURL12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL13() As String
            Get
                Return CType(Me("OthrURL13"),String)
            End Get
            Set
                Me("OthrURL13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL14() As String
            Get
                Return CType(Me("OthrURL14"),String)
            End Get
            Set
                Me("OthrURL14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL15() As String
            Get
                Return CType(Me("OthrURL15"),String)
            End Get
            Set
                Me("OthrURL15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL16() As String
            Get
                Return CType(Me("OthrURL16"),String)
            End Get
            Set
                Me("OthrURL16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL17() As String
            Get
                Return CType(Me("OthrURL17"),String)
            End Get
            Set
                Me("OthrURL17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL18() As String
            Get
                Return CType(Me("OthrURL18"),String)
            End Get
            Set
                Me("OthrURL18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OthrURL19() As String
            Get
                Return CType(Me("OthrURL19"),String)
            End Get
            Set
                Me("OthrURL19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.metalhub.example/2002/adopps/suite.cfm")>  _
        Public Property OthrURL20() As String
            Get
                Return CType(Me("OthrURL20"),String)
            End Get
            Set
                Me("OthrURL20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastUpdatedDate() As String
            Get
                Return CType(Me("LastUpdatedDate"),String)
            End Get
            Set
                Me("LastUpdatedDate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL1() As String
            Get
                Return CType(Me("EngrURL1"),String)
            End Get
            Set
                Me("EngrURL1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL2() As String
            Get
                Return CType(Me("EngrURL2"),String)
            End Get
            Set
                Me("EngrURL2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL3() As String
            Get
                Return CType(Me("EngrURL3"),String)
            End Get
            Set
                Me("EngrURL3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL4() As String
            Get
                Return CType(Me("EngrURL4"),String)
            End Get
            Set
                Me("EngrURL4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL5() As String
            Get
                Return CType(Me("EngrURL5"),String)
            End Get
            Set
                Me("EngrURL5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL6() As String
            Get
                Return CType(Me("EngrURL6"),String)
            End Get
            Set
                Me("EngrURL6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL7() As String
            Get
                Return CType(Me("EngrURL7"),String)
            End Get
            Set
                Me("EngrURL7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL8() As String
            Get
                Return CType(Me("EngrURL8"),String)
            End Get
            Set
                Me("EngrURL8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL9() As String
            Get
                Return CType(Me("EngrURL9"),String)
            End Get
            Set
                Me("EngrURL9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL10() As String
            Get
                Return CType(Me("EngrURL10"),String)
            End Get
            Set
                Me("EngrURL10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL11() As String
            Get
                Return CType(Me("EngrURL11"),String)
            End Get
            Set
                Me("EngrURL11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL12() As String
            Get
                Return CType(Me("EngrURL12"),String)
            End Get
            Set
                Me("EngrURL12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL13() As String
            Get
                Return CType(Me("EngrURL13"),String)
            End Get
            Set
                Me("EngrURL13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL14() As String
            Get
                Return CType(Me("EngrURL14"),String)
            End Get
            Set
                Me("EngrURL14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL15() As String
            Get
                Return CType(Me("EngrURL15"),String)
            End Get
            Set
                Me("EngrURL15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL16() As String
            Get
                Return CType(Me("EngrURL16"),String)
            End Get
            Set
                Me("EngrURL16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL17() As String
            Get
                Return CType(Me("EngrURL17"),String)
            End Get
            Set
                Me("EngrURL17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL18() As String
            Get
                Return CType(Me("EngrURL18"),String)
            End Get
            Set
                Me("EngrURL18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL19() As String
            Get
                Return CType(Me("EngrURL19"),String)
            End Get
            Set
                Me("EngrURL19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EngrURL20() As String
            Get
                Return CType(Me("EngrURL20"),String)
            End Get
            Set
                Me("EngrURL20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL1() As String
            Get
                Return CType(Me("DtlrURL1"),String)
            End Get
            Set
                Me("DtlrURL1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL2() As String
            Get
                Return CType(Me("DtlrURL2"),String)
            End Get
            Set
                Me("DtlrURL2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL3() As String
            Get
                Return CType(Me("DtlrURL3"),String)
            End Get
            Set
                Me("DtlrURL3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL4() As String
            Get
                Return CType(Me("DtlrURL4"),String)
            End Get
            Set
                Me("DtlrURL4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL5() As String
            Get
                Return CType(Me("DtlrURL5"),String)
            End Get
            Set
                Me("DtlrURL5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL6() As String
            Get
                Return CType(Me("DtlrURL6"),String)
            End Get
            Set
                Me("DtlrURL6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL7() As String
            Get
                Return CType(Me("DtlrURL7"),String)
            End Get
            Set
                Me("DtlrURL7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL8() As String
            Get
                Return CType(Me("DtlrURL8"),String)
            End Get
            Set
                Me("DtlrURL8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL9() As String
            Get
                Return CType(Me("DtlrURL9"),String)
            End Get
            Set
                Me("DtlrURL9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL10() As String
            Get
                Return CType(Me("DtlrURL10"),String)
            End Get
            Set
                Me("DtlrURL10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL11() As String
            Get
                Return CType(Me("DtlrURL11"),String)
            End Get
            Set
                Me("DtlrURL11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL12() As String
            Get
                Return CType(Me("DtlrURL12"),String)
            End Get
            Set
                Me("DtlrURL12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL13() As String
            Get
                Return CType(Me("DtlrURL13"),String)
            End Get
            Set
                Me("DtlrURL13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL14() As String
            Get
                Return CType(Me("DtlrURL14"),String)
            End Get
            Set
                Me("DtlrURL14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL15() As String
            Get
                Return CType(Me("DtlrURL15"),String)
            End Get
            Set
                Me("DtlrURL15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL16() As String
            Get
                Return CType(Me("DtlrURL16"),String)
            End Get
            Set
                Me("DtlrURL16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL17() As String
            Get
                Return CType(Me("DtlrURL17"),String)
            End Get
            Set
                Me("DtlrURL17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL18() As String
            Get
                Return CType(Me("DtlrURL18"),String)
            End Get
            Set
                Me("DtlrURL18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL19() As String
            Get
                Return CType(Me("DtlrURL19"),String)
            End Get
            Set
                Me("DtlrURL19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DtlrURL20() As String
            Get
                Return CType(Me("DtlrURL20"),String)
            End Get
            Set
                Me("DtlrURL20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL1() As String
            Get
                Return CType(Me("FabrURL1"),String)
            End Get
            Set
                Me("FabrURL1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL2() As String
            Get
                Return CType(Me("FabrURL2"),String)
            End Get
            Set
                Me("FabrURL2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL3() As String
            Get
                Return CType(Me("FabrURL3"),String)
            End Get
            Set
                Me("FabrURL3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL4() As String
            Get
                Return CType(Me("FabrURL4"),String)
            End Get
            Set
                Me("FabrURL4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL5() As String
            Get
                Return CType(Me("FabrURL5"),String)
            End Get
            Set
                Me("FabrURL5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL6() As String
            Get
                Return CType(Me("FabrURL6"),String)
            End Get
            Set
                Me("FabrURL6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL7() As String
            Get
                Return CType(Me("FabrURL7"),String)
            End Get
            Set
                Me("FabrURL7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL8() As String
            Get
                Return CType(Me("FabrURL8"),String)
            End Get
            Set
                Me("FabrURL8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL9() As String
            Get
                Return CType(Me("FabrURL9"),String)
            End Get
            Set
                Me("FabrURL9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL10() As String
            Get
                Return CType(Me("FabrURL10"),String)
            End Get
            Set
                Me("FabrURL10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL11() As String
            Get
                Return CType(Me("FabrURL11"),String)
            End Get
            Set
                Me("FabrURL11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL12() As String
            Get
                Return CType(Me("FabrURL12"),String)
            End Get
            Set
                Me("FabrURL12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL13() As String
            Get
                Return CType(Me("FabrURL13"),String)
            End Get
            Set
                Me("FabrURL13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL14() As String
            Get
                Return CType(Me("FabrURL14"),String)
            End Get
            Set
                Me("FabrURL14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL15() As String
            Get
                Return CType(Me("FabrURL15"),String)
            End Get
            Set
                Me("FabrURL15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL16() As String
            Get
                Return CType(Me("FabrURL16"),String)
            End Get
            Set
                Me("FabrURL16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL17() As String
            Get
                Return CType(Me("FabrURL17"),String)
            End Get
            Set
                Me("FabrURL17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL18() As String
            Get
                Return CType(Me("FabrURL18"),String)
            End Get
            Set
                Me("FabrURL18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL19() As String
            Get
                Return CType(Me("FabrURL19"),String)
            End Get
            Set
                Me("FabrURL19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FabrURL20() As String
            Get
                Return CType(Me("FabrURL20"),String)
            End Get
            Set
                Me("FabrURL20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL1() As String
            Get
                Return CType(Me("ErctURL1"),String)
            End Get
            Set
                Me("ErctURL1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL2() As String
            Get
                Return CType(Me("ErctURL2"),String)
            End Get
            Set
                Me("ErctURL2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL3() As String
            Get
                Return CType(Me("ErctURL3"),String)
            End Get
            Set
                Me("ErctURL3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL4() As String
            Get
                Return CType(Me("ErctURL4"),String)
            End Get
            Set
                Me("ErctURL4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL5() As String
            Get
                Return CType(Me("ErctURL5"),String)
            End Get
            Set
                Me("ErctURL5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL6() As String
            Get
                Return CType(Me("ErctURL6"),String)
            End Get
            Set
                Me("ErctURL6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL7() As String
            Get
                Return CType(Me("ErctURL7"),String)
            End Get
            Set
                Me("ErctURL7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL8() As String
            Get
                Return CType(Me("ErctURL8"),String)
            End Get
            Set
                Me("ErctURL8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL9() As String
            Get
                Return CType(Me("ErctURL9"),String)
            End Get
            Set
                Me("ErctURL9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL10() As String
            Get
                Return CType(Me("ErctURL10"),String)
            End Get
            Set
                Me("ErctURL10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL11() As String
            Get
                Return CType(Me("ErctURL11"),String)
            End Get
            Set
                Me("ErctURL11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL12() As String
            Get
                Return CType(Me("ErctURL12"),String)
            End Get
            Set
                Me("ErctURL12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL13() As String
            Get
                Return CType(Me("ErctURL13"),String)
            End Get
            Set
                Me("ErctURL13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL14() As String
            Get
                Return CType(Me("ErctURL14"),String)
            End Get
            Set
                Me("ErctURL14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL15() As String
            Get
                Return CType(Me("ErctURL15"),String)
            End Get
            Set
                Me("ErctURL15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL16() As String
            Get
                Return CType(Me("ErctURL16"),String)
            End Get
            Set
                Me("ErctURL16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL17() As String
            Get
                Return CType(Me("ErctURL17"),String)
            End Get
            Set
                Me("ErctURL17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL18() As String
            Get
                Return CType(Me("ErctURL18"),String)
            End Get
            Set
                Me("ErctURL18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL19() As String
            Get
                Return CType(Me("ErctURL19"),String)
            End Get
            Set
                Me("ErctURL19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ErctURL20() As String
            Get
                Return CType(Me("ErctURL20"),String)
            End Get
            Set
                Me("ErctURL20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AltFeetInchesInput() As Boolean
            Get
                Return CType(Me("AltFeetInchesInput"),Boolean)
            End Get
            Set
                Me("AltFeetInchesInput") = value
            End Set
        End Property
    End Class
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.GalleFen.My.MySettings
            Get
                Return Global.GalleFen.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
