Imports System.Runtime.InteropServices

''' <summary>
''' Carries the name, key, modifiers and global flag of the hotkey that fired. PreFilterMessage
''' builds one for each HotKeyPressed event.
''' </summary>
Public Class clsHotKeyEventArgs : Inherits EventArgs
  Private mintKey As Keys
  Private mintModifiers As enumModifiers
  Private mstrName As String
  Private mblnGlobal As Boolean
  Public Sub New(ByVal strName As String, ByVal intKey As Keys, ByVal intModifiers As enumModifiers, ByVal blnGlobal As Boolean)
    mstrName = strName
    mintKey = intKey
    mintModifiers = intModifiers
    mblnGlobal = blnGlobal
  End Sub
  Public ReadOnly Property Key() As Keys
    Get
      Return mintKey
    End Get
  End Property
  Public ReadOnly Property Modifiers() As enumModifiers
    Get
      Return mintModifiers
    End Get
  End Property
  Public ReadOnly Property Name() As String
    Get
      Return mstrName
    End Get
  End Property
  Public ReadOnly Property [Global]() As Boolean
    Get
      Return mblnGlobal
    End Get
  End Property
End Class

''' <summary>
''' Manages named hotkeys of two kinds. Global ones are registered with Windows on the owner's
''' window, using a global atom as the id, and arrive as WM_HOTKEY. Local ones are matched against
''' key-down messages seen by this application message filter. Both kinds raise HotKeyPressed, and
''' Dispose undoes the registrations and the filter.
''' </summary>
Public Class clsHotkey : Implements Windows.Forms.IMessageFilter, IDisposable
  Public Sub New(ByVal objOwner As Form)
    ' Registering the filter here lets PreFilterMessage see messages from the application's
    ' message loop before they are dispatched. Dispose removes it again.
    Application.AddMessageFilter(Me)
    mobjOwner = objOwner
    mobjHotKeys = New clsHotKeys
  End Sub
  Private Const WM_HOTKEY As Integer = &H312
  Private Const WM_KEYDOWN As Integer = &H100
  Private Const WM_SYSKEYDOWN As Integer = &H104
  Private Const VK_SHIFT As Integer = &H10 'from winuser.h
  Private Const VK_CONTROL As Integer = &H11 'from winuser.h
  Private Const VK_ALT As Integer = &H12 'from winuser.h
  Private Const VK_WIN As Integer = &H5B 'from winuser.h left Windows key

  ''' <summary>
  ''' Returns nonzero on success; AddHotKey treats 0 as failure.
  ''' </summary>
  <DllImport("user32", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
  Private Shared Function RegisterHotKey(ByVal Hwnd As IntPtr, ByVal ID As Integer, ByVal Modifiers As Integer, ByVal Key As Integer) As UInteger
  End Function
  <DllImport("user32", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
  Private Shared Function UnregisterHotKey(ByVal Hwnd As IntPtr, ByVal ID As Integer) As Boolean
  End Function
  ''' <summary>
  ''' Creates or references a system-wide atom for the hotkey name. Its value becomes the hotkey id
  ''' that WM_HOTKEY later carries in wParam.
  ''' </summary>
  <DllImport("kernel32", CharSet:=CharSet.Auto, SetLastError:=True)> _
  Private Shared Function GlobalAddAtom(ByVal IDString As String) As Integer
  End Function
  <DllImport("kernel32", CharSet:=CharSet.Auto, SetLastError:=True)> _
  Private Shared Function GlobalDeleteAtom(ByVal Atom As Integer) As Boolean
  End Function
  ''' <summary>
  ''' The result is negative when the high bit is set, which means the key is currently down.
  ''' </summary>
  <DllImport("user32.dll")> _
  Private Shared Function GetKeyState(ByVal vKey As Integer) As Short
  End Function

  Public Event HotKeyPressed(ByVal e As clsHotKeyEventArgs)

  Private mobjOwner As Form

  ''' <summary>
  ''' The form that owns this hotkey filter object
  ''' </summary>
  Public ReadOnly Property Owner() As Form
    Get
      Return mobjOwner
    End Get
  End Property

  ''' <summary>
  ''' The only store of hotkey entries, keyed by name and shared by every add, remove, change and
  ''' message lookup.
  ''' </summary>
  Private mobjHotKeys As clsHotKeys

  ''' <summary>
  ''' An immutable record of one hotkey. AtomID stays 0 for local hotkeys, which never register with
  ''' Windows.
  ''' </summary>
  Private Class clsHotKeyEntry
    Private mstrName As String
    Private mintKey As Keys
    Private mintModifiers As enumModifiers
    Private mintAtomID As Integer
    Private mblnGlobal As Boolean
    Public Sub New(ByVal strName As String, ByVal intKey As Keys, ByVal intModifiers As enumModifiers, ByVal intAtomID As Integer, ByVal blnGlobal As Boolean)
      mstrName = strName
      mintKey = intKey
      mintModifiers = intModifiers
      mintAtomID = intAtomID
      mblnGlobal = blnGlobal
    End Sub
    Public ReadOnly Property Key() As Keys
      Get
        Return mintKey
      End Get
    End Property
    Public ReadOnly Property Modifiers() As enumModifiers
      Get
        Return mintModifiers
      End Get
    End Property
    Public ReadOnly Property AtomID() As Integer
      Get
        Return mintAtomID
      End Get
    End Property
    Public ReadOnly Property Name() As String
      Get
        Return mstrName
      End Get
    End Property
    Public ReadOnly Property [Global]() As Boolean
      Get
        Return mblnGlobal
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Entries are keyed by name in a Hashtable. Lookups by atom or by key combination scan all
  ''' values and return the first match.
  ''' </summary>
  Private Class clsHotKeys : Implements System.Collections.IEnumerable
    Private mobjHotKeys As Hashtable
    Public Sub New()
      mobjHotKeys = New Hashtable
    End Sub
    Public Sub Add(ByVal strName As String, ByVal intKey As Keys, ByVal intModifiers As enumModifiers, ByVal intAtomID As Integer, ByVal blnGlobal As Boolean)
      ' Hashtable.Add throws on a duplicate name, so AddHotKey checks Contains before calling
      ' this.
      mobjHotKeys.Add(strName, New clsHotKeyEntry(strName, intKey, intModifiers, intAtomID, blnGlobal))
    End Sub
    Public Sub Remove(ByVal strName As String)
      mobjHotKeys.Remove(strName)
    End Sub
    Public Overloads Function Contains(ByVal intKey As Keys, ByVal intModifiers As enumModifiers) As Boolean
      For Each objHotKeyEntry As clsHotKeyEntry In mobjHotKeys.Values
        If objHotKeyEntry.Key = intKey AndAlso objHotKeyEntry.Modifiers = intModifiers Then Return True
      Next
      Return False
    End Function
    Public Overloads Function Contains(ByVal strName As String) As Boolean
      Return mobjHotKeys.Contains(strName)
    End Function
    ''' <summary>
    ''' Returns Nothing when no entry has this atom, which PreFilterMessage checks for.
    ''' </summary>
    Default Public ReadOnly Property HotKey(ByVal intAtomID As Integer) As clsHotKeyEntry
      Get
        For Each objHotKeyEntry As clsHotKeyEntry In mobjHotKeys.Values
          If objHotKeyEntry.AtomID = intAtomID Then Return objHotKeyEntry
        Next
        Return Nothing
      End Get
    End Property
    Default Public ReadOnly Property HotKey(ByVal intKey As Keys, ByVal intModifiers As enumModifiers) As clsHotKeyEntry
      Get
        For Each objHotKeyEntry As clsHotKeyEntry In mobjHotKeys.Values
          If objHotKeyEntry.Key = intKey AndAlso objHotKeyEntry.Modifiers = intModifiers Then Return objHotKeyEntry
        Next
        Return Nothing
      End Get
    End Property
    ''' <summary>
    ''' Returns Nothing for an unknown name, so callers that read members of the result need the
    ''' name to exist.
    ''' </summary>
    Default Public ReadOnly Property HotKey(ByVal strName As String) As clsHotKeyEntry
      Get
        Return DirectCast(mobjHotKeys.Item(strName), clsHotKeyEntry)
      End Get
    End Property
    Public Sub Clear()
      mobjHotKeys.Clear()
    End Sub
    ''' <summary>
    ''' Enumerates the entries themselves rather than the names; RemoveHotKeys depends on this.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return mobjHotKeys.Values.GetEnumerator
    End Function
  End Class

  Public Function AddHotKey(ByVal strName As String, ByVal intKey As Keys, ByVal intModifiers As enumModifiers, ByVal blnGlobal As Boolean) As Boolean
    ' Rejects a name or key combination already in use, whether it was added as local or global.
    If mobjHotKeys.Contains(strName) OrElse mobjHotKeys.Contains(intKey, intModifiers) Then Return False
    Dim intAtomID As Integer = 0
    If blnGlobal Then
      intAtomID = GlobalAddAtom(strName)
      ' If Windows refuses the combination, the atom created above is deleted again before
      ' returning False, and nothing is stored.
      If RegisterHotKey(mobjOwner.Handle, intAtomID, CType(intModifiers, Integer), CType(intKey, Integer)) = 0 Then
        GlobalDeleteAtom(intAtomID)
        Return False
      End If
    End If
    ' Local hotkeys reach this line without any system call and are stored with atom 0.
    mobjHotKeys.Add(strName, intKey, intModifiers, intAtomID, blnGlobal)
    Return True
  End Function
  Public Function RemoveHotKey(ByVal strName As String) As Boolean
    If Not mobjHotKeys.Contains(strName) Then Return False
    If mobjHotKeys.HotKey(strName).Global Then
      ' The hotkey is unregistered before its atom is deleted, because the atom value is the
      ' registration id.
      UnregisterHotKey(mobjOwner.Handle, mobjHotKeys.HotKey(strName).AtomID)
      GlobalDeleteAtom(mobjHotKeys.HotKey(strName).AtomID)
    End If
    mobjHotKeys.Remove(strName)
    Return True
  End Function
  Public Sub RemoveHotKeys()
    ' The loop only releases system resources. Entries are cleared afterwards, because removing
    ' them from the Hashtable during enumeration would throw.
    For Each objHotKey As clsHotKeyEntry In mobjHotKeys
      If objHotKey.Global Then
        UnregisterHotKey(mobjOwner.Handle, objHotKey.AtomID)
        GlobalDeleteAtom(objHotKey.AtomID)
      End If
    Next
    mobjHotKeys.Clear()
  End Sub

  Public Overloads Function Contains(ByVal strName As String) As Boolean
    Return mobjHotKeys.Contains(strName)
  End Function
  Public Overloads Function Contains(ByVal intKey As Keys, ByVal intModifiers As enumModifiers) As Boolean
    Return mobjHotKeys.Contains(intKey, intModifiers)
  End Function
  Public Sub GetName(ByVal intKey As Keys, ByVal intModifiers As enumModifiers, ByRef strName As String)
    ' Precondition: the combination must be registered. Otherwise the lookup yields Nothing and
    ' reading Name throws.
    strName = mobjHotKeys.HotKey(intKey, intModifiers).Name
  End Sub
  Public Sub GetKeyAndModifiers(ByVal strName As String, ByRef intKey As Keys, ByRef intModifiers As enumModifiers)
    intKey = mobjHotKeys.HotKey(strName).Key
    intModifiers = mobjHotKeys.HotKey(strName).Modifiers
  End Sub
  Public Function ChangeHotKey(ByVal strName As String, ByVal intNewKey As Keys, ByVal intNewModifiers As enumModifiers, ByVal blnNewGlobal As Boolean) As Boolean
    If mobjHotKeys.Contains(strName) Then
      ' The old hotkey is removed first so its name and combination are free. If the new AddHotKey
      ' fails, the old hotkey stays removed and False is returned.
      If RemoveHotKey(strName) Then Return AddHotKey(strName, intNewKey, intNewModifiers, blnNewGlobal)
    End If
    Return False
  End Function

  ''' <summary>
  ''' Always returns False, so every message, including key-downs that matched a hotkey, continues
  ''' to normal processing.
  ''' </summary>
  Public Function PreFilterMessage(ByRef m As System.Windows.Forms.Message) As Boolean Implements System.Windows.Forms.IMessageFilter.PreFilterMessage
    Select Case m.Msg
      Case WM_HOTKEY
        ' For WM_HOTKEY, wParam holds the id given to RegisterHotKey, which here is the atom.
        Dim objHotKey As clsHotKeyEntry = mobjHotKeys.HotKey(m.WParam.ToInt32)
        If objHotKey IsNot Nothing Then
          RaiseEvent HotKeyPressed(New clsHotKeyEventArgs(objHotKey.Name, objHotKey.Key, objHotKey.Modifiers, objHotKey.Global))
        End If
      Case WM_KEYDOWN, WM_SYSKEYDOWN
        ' The key-down wParam carries only the virtual-key code. The modifiers are read from the
        ' live keyboard state instead, so Ctrl+S matches an entry with key S and modifier Control.
        Dim intKey As Keys = CType(m.WParam.ToInt32, Keys)
        Dim intModifiers As enumModifiers = GetModifierKeys()
        If mobjHotKeys.Contains(intKey, intModifiers) Then
          Dim objHotKey As clsHotKeyEntry = mobjHotKeys.HotKey(intKey, intModifiers)
          RaiseEvent HotKeyPressed(New clsHotKeyEventArgs(objHotKey.Name, objHotKey.Key, objHotKey.Modifiers, objHotKey.Global))
        End If
    End Select
    Return False
  End Function

  ''' <summary>
  ''' Builds the modifier flags by polling each modifier key, so Ctrl and Shift held together give
  ''' Shift Or Control. For the Windows key, only code &amp;H5B is polled.
  ''' </summary>
  Private Function GetModifierKeys() As enumModifiers
    Dim intModifiers As enumModifiers = enumModifiers.None
    If GetKeyState(VK_SHIFT) < 0 Then
      intModifiers = intModifiers Or enumModifiers.Shift
    End If
    If GetKeyState(VK_CONTROL) < 0 Then
      intModifiers = intModifiers Or enumModifiers.Control
    End If
    If GetKeyState(VK_ALT) < 0 Then
      intModifiers = intModifiers Or enumModifiers.Alt
    End If
    If GetKeyState(VK_WIN) < 0 Then
      intModifiers = intModifiers Or enumModifiers.Win
    End If
    Return intModifiers
  End Function

  ''' <summary>
  ''' Releases every global registration and atom, then detaches the filter so the application stops
  ''' routing messages here.
  ''' </summary>
  Public Sub Dispose() Implements System.IDisposable.Dispose
    RemoveHotKeys()
    Application.RemoveMessageFilter(Me)
  End Sub
End Class
