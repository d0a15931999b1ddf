Option Strict On
Option Explicit On


Namespace My
<Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "15.6.0.0"),  _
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
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property FsxPath() As String
        Get
            Return CType(Me("FsxPath"),String)
        End Get
        Set
            Me("FsxPath") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property CoptX_Path() As String
        Get
            Return CType(Me("CoptX_Path"),String)
        End Get
        Set
            Me("CoptX_Path") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
    Public Property Datagrid_View_Enable_Annun() As Boolean
        Get
            Return CType(Me("Datagrid_View_Enable_Annun"),Boolean)
        End Get
        Set
            Me("Datagrid_View_Enable_Annun") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
    Public Property Datagrid_View_Enable_Contral() As Boolean
        Get
            Return CType(Me("Datagrid_View_Enable_Contral"),Boolean)
        End Get
        Set
            Me("Datagrid_View_Enable_Contral") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
    Public Property Datagrid_View_Enable_Segment() As Boolean
        Get
            Return CType(Me("Datagrid_View_Enable_Segment"),Boolean)
        End Get
        Set
            Me("Datagrid_View_Enable_Segment") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
    Public Property Datagrid_View_Enable_Gauges() As Boolean
        Get
            Return CType(Me("Datagrid_View_Enable_Gauges"),Boolean)
        End Get
        Set
            Me("Datagrid_View_Enable_Gauges") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
    Public Property Setting_Cell_UpdateStyle_Colored() As Boolean
        Get
            Return CType(Me("Setting_Cell_UpdateStyle_Colored"),Boolean)
        End Get
        Set
            Me("Setting_Cell_UpdateStyle_Colored") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property Setting_Cell_UpdateStyle_Normal() As String
        Get
            Return CType(Me("Setting_Cell_UpdateStyle_Normal"),String)
        End Get
        Set
            Me("Setting_Cell_UpdateStyle_Normal") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property CellHeaderColorAnnun() As Global.System.Drawing.Color
        Get
            Return CType(Me("CellHeaderColorAnnun"),Global.System.Drawing.Color)
        End Get
        Set
            Me("CellHeaderColorAnnun") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property CellHeaderColorCtrl() As Global.System.Drawing.Color
        Get
            Return CType(Me("CellHeaderColorCtrl"),Global.System.Drawing.Color)
        End Get
        Set
            Me("CellHeaderColorCtrl") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property CellHeaderColorSeg() As Global.System.Drawing.Color
        Get
            Return CType(Me("CellHeaderColorSeg"),Global.System.Drawing.Color)
        End Get
        Set
            Me("CellHeaderColorSeg") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property CellHeaderColorGauge() As Global.System.Drawing.Color
        Get
            Return CType(Me("CellHeaderColorGauge"),Global.System.Drawing.Color)
        End Get
        Set
            Me("CellHeaderColorGauge") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Timer_Interval_Annun() As Integer
        Get
            Return CType(Me("Timer_Interval_Annun"),Integer)
        End Get
        Set
            Me("Timer_Interval_Annun") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Timer_Interval_Segmernt() As Integer
        Get
            Return CType(Me("Timer_Interval_Segmernt"),Integer)
        End Get
        Set
            Me("Timer_Interval_Segmernt") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Timer_Interval_Gauges() As Integer
        Get
            Return CType(Me("Timer_Interval_Gauges"),Integer)
        End Get
        Set
            Me("Timer_Interval_Gauges") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Timer_Interval_Msc() As Integer
        Get
            Return CType(Me("Timer_Interval_Msc"),Integer)
        End Get
        Set
            Me("Timer_Interval_Msc") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property Setting() As Integer
        Get
            Return CType(Me("Setting"),Integer)
        End Get
        Set
            Me("Setting") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Setting_Crew_Oxy_Pressure_Gauge() As Double
        Get
            Return CType(Me("Setting_Crew_Oxy_Pressure_Gauge"),Double)
        End Get
        Set
            Me("Setting_Crew_Oxy_Pressure_Gauge") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Setting_Fual_Tepmp() As Double
        Get
            Return CType(Me("Setting_Fual_Tepmp"),Double)
        End Get
        Set
            Me("Setting_Fual_Tepmp") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Setting_EGT_Gauge() As Double
        Get
            Return CType(Me("Setting_EGT_Gauge"),Double)
        End Get
        Set
            Me("Setting_EGT_Gauge") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Setting_Air_Tempature_() As Double
        Get
            Return CType(Me("Setting_Air_Tempature_"),Double)
        End Get
        Set
            Me("Setting_Air_Tempature_") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Setting_Duct_Press_Ndel_1() As Double
        Get
            Return CType(Me("Setting_Duct_Press_Ndel_1"),Double)
        End Get
        Set
            Me("Setting_Duct_Press_Ndel_1") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Setting_Duct_Press_Ndel_2() As Double
        Get
            Return CType(Me("Setting_Duct_Press_Ndel_2"),Double)
        End Get
        Set
            Me("Setting_Duct_Press_Ndel_2") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Setting_Alt_Pressure_Gauge_Ndl_1() As Double
        Get
            Return CType(Me("Setting_Alt_Pressure_Gauge_Ndl_1"),Double)
        End Get
        Set
            Me("Setting_Alt_Pressure_Gauge_Ndl_1") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Setting_Alt_Pressure_Gauge_Ndl_2() As Double
        Get
            Return CType(Me("Setting_Alt_Pressure_Gauge_Ndl_2"),Double)
        End Get
        Set
            Me("Setting_Alt_Pressure_Gauge_Ndl_2") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Setting_Press_Diff_Gauge() As Double
        Get
            Return CType(Me("Setting_Press_Diff_Gauge"),Double)
        End Get
        Set
            Me("Setting_Press_Diff_Gauge") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Setting_Manual_Valve_() As Double
        Get
            Return CType(Me("Setting_Manual_Valve_"),Double)
        End Get
        Set
            Me("Setting_Manual_Valve_") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Setting_Flaps_Gauge_L() As Double
        Get
            Return CType(Me("Setting_Flaps_Gauge_L"),Double)
        End Get
        Set
            Me("Setting_Flaps_Gauge_L") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Setting_Flaps_Gauge_R() As Double
        Get
            Return CType(Me("Setting_Flaps_Gauge_R"),Double)
        End Get
        Set
            Me("Setting_Flaps_Gauge_R") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Setting_Break_Pressure_Gauge_() As Double
        Get
            Return CType(Me("Setting_Break_Pressure_Gauge_"),Double)
        End Get
        Set
            Me("Setting_Break_Pressure_Gauge_") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
    Public Property Quick_Load_Auto_Start() As Boolean
        Get
            Return CType(Me("Quick_Load_Auto_Start"),Boolean)
        End Get
        Set
            Me("Quick_Load_Auto_Start") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPort_1() As String
        Get
            Return CType(Me("SrlPort_1"),String)
        End Get
        Set
            Me("SrlPort_1") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPort_2() As String
        Get
            Return CType(Me("SrlPort_2"),String)
        End Get
        Set
            Me("SrlPort_2") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPort_3() As String
        Get
            Return CType(Me("SrlPort_3"),String)
        End Get
        Set
            Me("SrlPort_3") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPort_4() As String
        Get
            Return CType(Me("SrlPort_4"),String)
        End Get
        Set
            Me("SrlPort_4") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPort_5() As String
        Get
            Return CType(Me("SrlPort_5"),String)
        End Get
        Set
            Me("SrlPort_5") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPort_6() As String
        Get
            Return CType(Me("SrlPort_6"),String)
        End Get
        Set
            Me("SrlPort_6") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPort_7() As String
        Get
            Return CType(Me("SrlPort_7"),String)
        End Get
        Set
            Me("SrlPort_7") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPort_8() As String
        Get
            Return CType(Me("SrlPort_8"),String)
        End Get
        Set
            Me("SrlPort_8") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPort_9() As String
        Get
            Return CType(Me("SrlPort_9"),String)
        End Get
        Set
            Me("SrlPort_9") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPort_10() As String
        Get
            Return CType(Me("SrlPort_10"),String)
        End Get
        Set
            Me("SrlPort_10") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SrlBud_1() As String
        Get
            Return CType(Me("SrlBud_1"),String)
        End Get
        Set
            Me("SrlBud_1") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SrlBud_2() As String
        Get
            Return CType(Me("SrlBud_2"),String)
        End Get
        Set
            Me("SrlBud_2") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SrlBud_3() As String
        Get
            Return CType(Me("SrlBud_3"),String)
        End Get
        Set
            Me("SrlBud_3") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SrlBud_4() As String
        Get
            Return CType(Me("SrlBud_4"),String)
        End Get
        Set
            Me("SrlBud_4") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SrlBud_5() As String
        Get
            Return CType(Me("SrlBud_5"),String)
        End Get
        Set
            Me("SrlBud_5") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SrlBud_6() As String
        Get
            Return CType(Me("SrlBud_6"),String)
        End Get
        Set
            Me("SrlBud_6") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SrlBud_7() As String
        Get
            Return CType(Me("SrlBud_7"),String)
        End Get
        Set
            Me("SrlBud_7") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SrlBud_8() As String
        Get
            Return CType(Me("SrlBud_8"),String)
        End Get
        Set
            Me("SrlBud_8") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SrlBud_9() As String
        Get
            Return CType(Me("SrlBud_9"),String)
        End Get
        Set
            Me("SrlBud_9") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SrlBud_10() As String
        Get
            Return CType(Me("SrlBud_10"),String)
        End Get
        Set
            Me("SrlBud_10") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property Setting1() As String
        Get
            Return CType(Me("Setting1"),String)
        End Get
        Set
            Me("Setting1") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPortName_1() As String
        Get
            Return CType(Me("SrlPortName_1"),String)
        End Get
        Set
            Me("SrlPortName_1") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPortName_2() As String
        Get
            Return CType(Me("SrlPortName_2"),String)
        End Get
        Set
            Me("SrlPortName_2") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPortName_3() As String
        Get
            Return CType(Me("SrlPortName_3"),String)
        End Get
        Set
            Me("SrlPortName_3") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPortName_4() As String
        Get
            Return CType(Me("SrlPortName_4"),String)
        End Get
        Set
            Me("SrlPortName_4") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPortName_5() As String
        Get
            Return CType(Me("SrlPortName_5"),String)
        End Get
        Set
            Me("SrlPortName_5") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPortName_6() As String
        Get
            Return CType(Me("SrlPortName_6"),String)
        End Get
        Set
            Me("SrlPortName_6") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPortName_7() As String
        Get
            Return CType(Me("SrlPortName_7"),String)
        End Get
        Set
            Me("SrlPortName_7") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPortName_8() As String
        Get
            Return CType(Me("SrlPortName_8"),String)
        End Get
        Set
            Me("SrlPortName_8") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPortName_9() As String
        Get
            Return CType(Me("SrlPortName_9"),String)
        End Get
        Set
            Me("SrlPortName_9") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property SrlPortName_10() As String
        Get
            Return CType(Me("SrlPortName_10"),String)
        End Get
        Set
            Me("SrlPortName_10") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property Timer_Interval_Pri() As String
        Get
            Return CType(Me("Timer_Interval_Pri"),String)
        End Get
        Set
            Me("Timer_Interval_Pri") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
    Public Property Setting2() As Integer
        Get
            Return CType(Me("Setting2"),Integer)
        End Get
        Set
            Me("Setting2") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SET_MSC_Engine_Starter_1() As Integer
        Get
            Return CType(Me("SET_MSC_Engine_Starter_1"),Integer)
        End Get
        Set
            Me("SET_MSC_Engine_Starter_1") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SET_MSC_Engine_Starter_2() As Integer
        Get
            Return CType(Me("SET_MSC_Engine_Starter_2"),Integer)
        End Get
        Set
            Me("SET_MSC_Engine_Starter_2") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SET_MSC_LabelYAW_DamperLB() As Integer
        Get
            Return CType(Me("SET_MSC_LabelYAW_DamperLB"),Integer)
        End Get
        Set
            Me("SET_MSC_LabelYAW_DamperLB") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SET_MSC_Auto_Throttle_Arm() As Integer
        Get
            Return CType(Me("SET_MSC_Auto_Throttle_Arm"),Integer)
        End Get
        Set
            Me("SET_MSC_Auto_Throttle_Arm") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SET_MSC_Port_YawDamper_port() As Integer
        Get
            Return CType(Me("SET_MSC_Port_YawDamper_port"),Integer)
        End Get
        Set
            Me("SET_MSC_Port_YawDamper_port") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SET_MSC_Engine_Starter_1_Port() As Integer
        Get
            Return CType(Me("SET_MSC_Engine_Starter_1_Port"),Integer)
        End Get
        Set
            Me("SET_MSC_Engine_Starter_1_Port") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SET_MSC_Engine_Starter_2_Port() As Integer
        Get
            Return CType(Me("SET_MSC_Engine_Starter_2_Port"),Integer)
        End Get
        Set
            Me("SET_MSC_Engine_Starter_2_Port") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property SET_MSC_Auto_Throttle_Btn_Port() As Integer
        Get
            Return CType(Me("SET_MSC_Auto_Throttle_Btn_Port"),Integer)
        End Get
        Set
            Me("SET_MSC_Auto_Throttle_Btn_Port") = value
        End Set
    End Property
    
    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property FORM_STATION_STARTUP() As Integer
        Get
            Return CType(Me("FORM_STATION_STARTUP"),Integer)
        End Get
        Set
            Me("FORM_STATION_STARTUP") = value
        End Set
    End Property
End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.My.MySettings
            Get
                Return Global.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
