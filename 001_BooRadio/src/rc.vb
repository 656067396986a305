''' <summary>
''' Holds the application's persisted user settings. StringDecoder turns each stored key literal
''' back into text by subtracting a position-dependent offset from every character. The Settings1
''' properties pass that decoded text as the key to the ApplicationSettingsBase indexer, so every
''' read or write decodes its key again. MySettings and Settings1 each expose one synchronized
''' shared instance through Default. In a Windows Forms build, the first access to
''' MySettings.Default also subscribes a handler that saves settings at shutdown when
''' SaveMySettingsOnExit is set.
''' </summary>
Friend Class StringDecoder

    Friend Shared Function Decode(ByVal str As String) As String
        ' Nothing and the empty string come back unchanged, so callers never get an exception from
        ' this method.
        If str Is Nothing Then
            Return str
        End If
        If str.Length = 0 Then
            Return str
        End If
        Dim array As Char() = str.ToCharArray()
        Dim i As Integer = 0
        While i < array.Length
            ' Character i is lowered by 5725 + i, then wrapped to 16 bits with And &HFFFF, so the
            ' offset grows by one per position. For example, code 5725 at index 0 gives 0, but the
            ' same code at index 1 gives -1, which wraps to 65535. A literal therefore decodes
            ' correctly only if it was encoded with the matching per-position shift.
            array(i) = ChrW((AscW(array(i)) - (5725 + i)) And &HFFFF)
            i += 1
        End While
        Return New String(array)
    End Function
End Class

Namespace My
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"), _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
Partial Friend NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    ''' <summary>
    ''' Synchronized wraps the instance so that access from several threads is serialized. It is
    ''' created once, when the class is first used.
    ''' </summary>
    Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    ''' <summary>
    ''' Records whether AutoSaveSettings is already subscribed, so that at most one shutdown handler
    ''' is ever added.
    ''' </summary>
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        ' Saving depends on the application-level flag, so turning that flag off skips the
        ' automatic save even though the handler stays subscribed.
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region

    Public Shared ReadOnly Property [Default]() As MySettings
        Get

#If _MyType = "WindowsForms" Then
                   ' The outer check avoids taking the lock on every access after the first. The
                   ' inner check stops two threads that both passed the outer check from
                   ' subscribing twice.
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
End Class
End Namespace

Namespace BooRadio
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0")> _
Friend NotInheritable Class Settings1
    Inherits Global.System.Configuration.ApplicationSettingsBase

    ''' <summary>
    ''' This Default adds no shutdown handler, so nothing in this class saves Settings1 on exit.
    ''' </summary>
    Private Shared defaultInstance As Settings1 = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New Settings1), Settings1)

    Public Shared ReadOnly Property [Default]() As Settings1
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("90")> _
    Public Property Volume() As Integer
        Get
            ' The decoded key must equal a setting property name the base class knows, or the
            ' indexer throws SettingsPropertyNotFoundException. The indexer returns Object, and
            ' CType converts it to Integer, giving 90 from the attribute when no user value is
            ' stored.
            Return CType(Me(StringDecoder.Decode("qrQ")), Integer)
        End Get
        Set(ByVal value As Integer)
            ' Writing through the indexer changes only the in-memory value; it reaches disk when
            ' Save runs.
            Me(StringDecoder.Decode("qrQ")) = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1")> _
    Public Property Opacity() As Single
        Get
            ' Stored as Single with a default of 1.
            Return CType(Me(StringDecoder.Decode("Ϝ辄躖跸趜芰盟誳賽")), Single)
        End Get
        Set(ByVal value As Single)
            Me(StringDecoder.Decode("Ϝ辄躖跸趜芰盟誳賽")) = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("200")> _
    Public Property Top() As Integer
        Get
            ' Top and Left both default to 200.
            Return CType(Me(StringDecoder.Decode("聓")), Integer)
        End Get
        Set(ByVal value As Integer)
            Me(StringDecoder.Decode("聓")) = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("200")> _
    Public Property Left() As Integer
        Get
            Return CType(Me(StringDecoder.Decode("탟邿郂酃仏")), Integer)
        End Get
        Set(ByVal value As Integer)
            Me(StringDecoder.Decode("탟邿郂酃仏")) = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("http://radio-server.example/")> _
    Public Property Server() As String
        Get
            ' If the stored value is Nothing, CType to String yields Nothing rather than throwing.
            Return CType(Me(StringDecoder.Decode("찉郇那縌")), String)
        End Get
        Set(ByVal value As String)
            Me(StringDecoder.Decode("찉郇那縌")) = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property Balance_Radio() As Integer
        Get
            ' Defaults to 0.
            Return CType(Me(StringDecoder.Decode("芏揟")), Integer)
        End Get
        Set(ByVal value As Integer)
            Me(StringDecoder.Decode("芏揟")) = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property TopMost() As Boolean
        Get
            ' Defaults to False.
            Return CType(Me(StringDecoder.Decode("聪聛聑聝聄")), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me(StringDecoder.Decode("聪聛聑聝聄")) = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property Notify() As Boolean
        Get
            ' Defaults to False.
            Return CType(Me(StringDecoder.Decode("跟違躦賝趴鉉酺")), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me(StringDecoder.Decode("跟違躦賝趴鉉酺")) = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("True")> _
    Public Property RadioMode() As Boolean
        Get
            ' The only Boolean here that defaults to True.
            Return CType(Me(StringDecoder.Decode("跄辒跁郮仭芜赻")), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me(StringDecoder.Decode("跄辒跁郮仭芜赻")) = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property LastNumber() As Integer
        Get
            ' Defaults to 0.
            Return CType(Me(StringDecoder.Decode("跎芉六再趟")), Integer)
        End Get
        Set(ByVal value As Integer)
            Me(StringDecoder.Decode("跎芉六再趟")) = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("Default")> _
    Public Property Skin() As String
        Get
            ' Defaults to the text Default.
            Return CType(Me(StringDecoder.Decode("慜漉車蔵漾")), String)
        End Get
        Set(ByVal value As String)
            Me(StringDecoder.Decode("慜漉車蔵漾")) = value
        End Set
    End Property
End Class
End Namespace
