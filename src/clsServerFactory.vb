' Defines the contract each server type plugs in through: a type key and readable name, a settings
' control, a small icon, and flags for editing and single instance. It also moves entries between
' clsServer objects and clsSettingsValues by index, and runs the creation and editing of entries
' against a dialog owner.
Imports System.Windows.Forms

Public MustInherit Class clsServerFactory
    Public MustOverride ReadOnly Property ServerType() As String
    Public MustOverride ReadOnly Property ServerTypeName() As String
    Public MustOverride ReadOnly Property ServerControl() As uctlServerControl
    Public MustOverride ReadOnly Property Image15() As Image
    Public MustOverride ReadOnly Property Editable() As Boolean
    Public MustOverride ReadOnly Property SingleInstance() As Boolean

    Public MustOverride Function LoadServer(ByVal objSettingsValues As clsSettingsValues, ByVal intServerIndex As Integer) As clsServer
    Public MustOverride Sub SaveServer(ByVal objSettingsValues As clsSettingsValues, ByVal intIndex As Integer, ByVal objServer As clsServer)
    ''' <summary>
    ''' The server is passed ByRef so an implementation can hand back a different instance.
    ''' </summary>
    Public MustOverride Function EditServer(ByRef objServer As clsServer, ByVal objFormOwner As IWin32Window) As Boolean
    Public MustOverride Function NewServer(ByVal objFormOwner As IWin32Window, ByVal intNewIndex As Integer, ByRef objServer As clsServer) As Boolean
End Class
