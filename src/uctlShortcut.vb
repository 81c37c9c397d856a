' Offers a drop-down of preset keyboard shortcuts and reports which one the user picked. The
' constructor fills the combo box once with a fixed list of clsShortcut items, and that list is
' the combo's DataSource for the life of the control. Shortcut reads the selected list item back,
' and assigning it looks up the equal entry by modifier and key. Every selection change in the
' combo is re-raised as the control's own Changed event. clsShortcut pairs a modifier set with a
' key and builds its display text once, from translated modifier names and the key's enum name.
Imports System.Collections.Generic

''' <summary>
''' The designer's default event is Click, so double-clicking the control in the designer wires
''' Click rather than Changed; selection changes must be handled through Changed explicitly.
''' </summary>
<System.ComponentModel.DefaultEvent("Click")> _
Public Class uctlShortcut

    Private mblnInittialized As Boolean = False

    ''' <summary>
    ''' Raised with this control as sender for each SelectedValueChanged of cmbKey, including
    ''' changes made through the Shortcut setter, not only user picks.
    ''' </summary>
    Event Changed(ByVal sender As System.Object, ByVal e As System.EventArgs)

#Region "Public Proterties"

    ''' <summary>
    ''' The getter returns the list's own instance, or Nothing when nothing is selected. The setter
    ''' matches by value, so a caller may pass any clsShortcut with the same Modifier and Key.
    ''' </summary>
    Public Property Shortcut() As clsShortcut
        Get
            ' SelectedItem is Nothing when the combo has no selection, and CType then yields
            ' Nothing rather than failing.
            Return CType(Me.cmbKey.SelectedItem, clsShortcut)
        End Get
        Set(ByVal Value As clsShortcut)

            ' Passing Nothing clears the selection entirely. This differs from passing a None/None
            ' shortcut, which selects the blank first list entry instead.
            If IsNothing(Value) Then
                cmbKey.SelectedItem = Nothing
            Else
                ' The DataSource list built in InitShortcuts is searched, so the setter relies on
                ' construction having filled it. When no entry matches, the loop ends without
                ' touching the selection, and the previous item stays selected.
                For Each action As clsShortcut In CType(Me.cmbKey.DataSource, List(Of clsShortcut))
                    ' Comparison is by value because the passed object is usually a separate
                    ' instance. For example, a New clsShortcut(enumModifiers.Control, Keys.S)
                    ' matches the Control + S entry in the list, and that list instance becomes
                    ' selected.
                    If action.Modifier = Value.Modifier AndAlso action.Key = Value.Key Then
                        cmbKey.SelectedItem = action
                        ' Each modifier/key pair appears only once in the list, so the first match
                        ' is the only one and the search can stop there.
                        Exit For
                    End If
                Next
            End If

        End Set
    End Property


#End Region

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' InitializeComponent must run first because it creates cmbKey, which InitShortcuts binds
        ' the list to.
        InitShortcuts()

    End Sub


#Region "Methods"

    ''' <summary>
    ''' Builds the complete, fixed set of choices in display order. It holds nine
    ''' PrintScreen-related entries and then seven modifier groups of the letters A to Z, giving 9 +
    ''' 7 × 26 = 191 items. Only shortcuts in this list can ever be selected or restored through the
    ''' Shortcut setter, so supporting a new combination means adding it here.
    ''' </summary>
    Private Sub InitShortcuts()

        Try

            Dim objShortcuts As New List(Of clsShortcut)

            ' Neither a modifier nor a key is set, so the clsShortcut constructor appends no text.
            ' IsEmpty is True for this entry, which acts as the no-shortcut choice at the top of
            ' the list.
            objShortcuts.Add(New clsShortcut(enumModifiers.None, Keys.None))
            ' PrintScreen is offered with no modifier and with each combination of Control, Shift
            ' and Alt, which makes eight entries with this key.
            objShortcuts.Add(New clsShortcut(enumModifiers.None, Keys.PrintScreen))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.PrintScreen))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.PrintScreen))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.PrintScreen))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.PrintScreen))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.PrintScreen))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.PrintScreen))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.PrintScreen))

            ' The letter groups follow, 26 entries each, in this modifier order: Control, Shift,
            ' Alt, Control+Shift, Alt+Control, Alt+Control+Shift and Alt+Shift. The order of the
            ' Or operands does not affect the stored flags or the displayed text.
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.A))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.B))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.C))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.D))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.E))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.F))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.G))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.H))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.I))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.J))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.K))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.L))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.M))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.N))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.O))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.P))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.Q))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.R))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.S))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.T))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.U))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.V))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.W))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.X))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.Y))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control, Keys.Z))

            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.A))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.B))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.C))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.D))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.E))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.F))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.G))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.H))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.I))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.J))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.K))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.L))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.M))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.N))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.O))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.P))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.Q))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.R))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.S))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.T))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.U))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.V))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.W))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.X))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.Y))
            objShortcuts.Add(New clsShortcut(enumModifiers.Shift, Keys.Z))

            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.A))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.B))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.C))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.D))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.E))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.F))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.G))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.H))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.I))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.J))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.K))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.L))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.M))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.N))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.O))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.P))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.Q))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.R))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.S))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.T))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.U))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.V))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.W))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.X))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.Y))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt, Keys.Z))

            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.A))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.B))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.C))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.D))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.E))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.F))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.G))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.H))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.I))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.J))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.K))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.L))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.M))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.N))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.O))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.P))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.Q))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.R))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.S))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.T))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.U))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.V))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.W))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.X))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.Y))
            objShortcuts.Add(New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.Z))

            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.A))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.B))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.C))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.D))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.E))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.F))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.G))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.H))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.I))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.J))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.K))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.L))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.M))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.N))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.O))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.P))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.Q))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.R))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.S))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.T))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.U))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.V))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.W))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.X))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.Y))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control, Keys.Z))


            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.A))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.B))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.C))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.D))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.E))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.F))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.G))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.H))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.I))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.J))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.K))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.L))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.M))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.N))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.O))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.P))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.Q))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.R))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.S))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.T))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.U))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.V))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.W))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.X))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.Y))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Control Or enumModifiers.Shift, Keys.Z))


            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.A))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.B))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.C))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.D))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.E))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.F))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.G))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.H))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.I))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.J))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.K))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.L))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.M))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.N))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.O))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.P))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.Q))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.R))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.S))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.T))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.U))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.V))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.W))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.X))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.Y))
            objShortcuts.Add(New clsShortcut(enumModifiers.Alt Or enumModifiers.Shift, Keys.Z))

            ' The list is bound only after it is complete, in a single assignment. The combo shows
            ' each item through clsShortcut.ToString unless another display member is configured.
            Me.cmbKey.DataSource = objShortcuts

        Catch ex As Exception
            ' If any step above throws, the exception goes to clsGEH.ErrorHandler and DataSource
            ' is never assigned. The combo then stays empty, and the Shortcut setter has no list
            ' to search.
            clsGEH.ErrorHandler(ex)
        End Try

    End Sub

    ''' <summary>
    ''' The control is pinned to 217 × 23 pixels whenever anything resizes it, including the
    ''' designer and docking or anchoring in the parent. Assigning the same size again does not
    ''' change Size, so this handler does not keep re-triggering itself.
    ''' </summary>
    Private Sub uctlShortcut_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Me.Size = New Size(217, 23)
    End Sub

#End Region

    ''' <summary>
    ''' Forwards the combo's selection change as Changed, so subscribers see the user control as
    ''' sender rather than the inner combo. They then read the new value through the Shortcut
    ''' property.
    ''' </summary>
    Private Sub cmbKey_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKey.SelectedValueChanged
        RaiseEvent Changed(Me, New EventArgs)
    End Sub

End Class

''' <summary>
''' Holds one modifier/key pair together with its display text, all fixed at construction because no
''' member changes them afterwards. Equality is not overridden, so the Shortcut setter compares
''' Modifier and Key itself instead of relying on Equals.
''' </summary>
Public Class clsShortcut

    ''' <summary>
    ''' This field is a flag combination tested bit by bit, so a single value can hold Control,
    ''' Shift and Alt together.
    ''' </summary>
    Private mintModifier As enumModifiers
    Private mintKey As Keys
    ''' <summary>
    ''' The display text is computed once in the constructor. Translations are therefore fixed at
    ''' the language active when the instance was created, and later language changes do not alter
    ''' the text.
    ''' </summary>
    Private mstrText As String

    Public ReadOnly Property Modifier() As enumModifiers
        Get
            Return mintModifier
        End Get
    End Property

    Public ReadOnly Property Key() As Keys
        Get
            Return mintKey
        End Get
    End Property

    ''' <summary>
    ''' This is True only when both parts are None, as in the first list entry. A modifier without a
    ''' key, or a key without a modifier, is not empty.
    ''' </summary>
    Public ReadOnly Property IsEmpty() As Boolean
        Get
            Return (mintModifier = enumModifiers.None AndAlso mintKey = Keys.None)
        End Get
    End Property

    ''' <summary>
    ''' The constructor always builds the text in the order Control, Shift, Alt, key, joining parts
    ''' with " + " and putting a separator only between parts. For example, (Alt Or Control, Keys.P)
    ''' yields translation 49, then " + ", then translation 51, then " + P". (None,
    ''' Keys.PrintScreen) yields just "PrintScreen".
    ''' </summary>
    Public Sub New(ByVal intModifier As enumModifiers, ByVal intKey As Keys)
        mintModifier = intModifier
        mintKey = intKey

        mstrText = ""

        ' Masking with And tests a single flag, so this holds whenever Control is present, with or
        ' without other modifiers.
        If (mintModifier And enumModifiers.Control) = enumModifiers.Control Then
            mstrText &= clsNLS.NLS.GetTranslation(49)
        End If
        If (mintModifier And enumModifiers.Shift) = enumModifiers.Shift Then
            ' A separator is added only if an earlier part was written, so Shift alone gets no
            ' leading " + ".
            If mstrText.Length > 0 Then mstrText &= " + "
            mstrText &= clsNLS.NLS.GetTranslation(50)
        End If
        If (mintModifier And enumModifiers.Alt) = enumModifiers.Alt Then
            ' The same separator rule applies to Alt: it is preceded by " + " only when Control or
            ' Shift was already written.
            If mstrText.Length > 0 Then mstrText &= " + "
            mstrText &= clsNLS.NLS.GetTranslation(51)
        End If
        ' The key part uses the Keys enum name as it stands (for example "A" or "PrintScreen"). It
        ' is not translated, and it is skipped for Keys.None, leaving modifier-only or fully empty
        ' text.
        If intKey <> Keys.None Then
            If mstrText.Length > 0 Then mstrText &= " + "
            mstrText &= intKey.ToString
        End If
    End Sub

    ''' <summary>
    ''' ToString returns the cached text, which the combo box shows for each item. It therefore
    ''' reflects the language active at construction, not at display time.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return mstrText
    End Function

End Class
