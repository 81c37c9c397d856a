' Keeps an ordered list of clsElement objects and relays each member's InvalidateCanvas,
' SelectedChanged and InitCanvasSize events as its own, so a canvas subscribes once instead of
' once per element. Handlers are attached when an element enters through Add, Insert or the Item
' setter. They are detached when it leaves through Remove or a replacement in the Item setter, and
' by Dispose. Relayed events keep the element as sender, while selection notices raised by the
' collection itself on add or remove use the collection as sender.
Imports System
Imports System.Drawing

Public Class clsElementCollection
    Inherits CollectionBase
    Implements IDisposable

#Region "Events"
    Public Event InvalidateCanvas(ByVal sender As Object, ByVal e As EventArgs)
    Public Event SelectedChanged(ByVal sender As Object, ByVal e As EventArgs)
    Public Event InitCanvasSize(ByVal sender As Object, ByVal e As EventArgs)
#End Region

#Region "Properties"
    Default Public Property Item(ByVal intIndex As Integer) As clsElement
        Get
            Return CType(List(intIndex), clsElement)
        End Get
        Set(ByVal Value As clsElement)
            ' The old element is read before its slot is overwritten so its handlers can be
            ' detached. Detaching first and attaching second keeps an element assigned to its own
            ' slot subscribed exactly once.
            Dim objOld As clsElement = CType(List(intIndex), clsElement)
            List(intIndex) = Value
            If objOld IsNot Nothing Then
                RemoveHandler objOld.InvalidateCanvas, AddressOf OnInvalidateCanvas
                RemoveHandler objOld.SelectedChanged, AddressOf ElementSelectedChanged
                RemoveHandler objOld.InitCanvasSize, AddressOf OnInitCanvasSize
            End If
            If Value IsNot Nothing Then
                AddHandler Value.InvalidateCanvas, AddressOf OnInvalidateCanvas
                AddHandler Value.SelectedChanged, AddressOf ElementSelectedChanged
                AddHandler Value.InitCanvasSize, AddressOf OnInitCanvasSize
            End If
        End Set
    End Property
#End Region

#Region "Methods"
    Public Sub Add(ByVal objElement As clsElement)
        List.Add(objElement)
        ' Handlers are attached here, in Insert and in the Item setter.
        AddHandler objElement.InvalidateCanvas, AddressOf OnInvalidateCanvas
        AddHandler objElement.SelectedChanged, AddressOf ElementSelectedChanged
        AddHandler objElement.InitCanvasSize, AddressOf OnInitCanvasSize
        ' An element that arrives already selected raises no SelectedChanged of its own, so the
        ' collection raises one, with itself as sender, to let listeners recount the selection.
        If objElement.Selected = True Then
            ElementSelectedChanged(Me, New EventArgs)
        End If
    End Sub
    Public Sub Insert(ByVal intIndex As Integer, ByVal objElement As clsElement)
        List.Insert(intIndex, objElement)
        AddHandler objElement.InvalidateCanvas, AddressOf OnInvalidateCanvas
        AddHandler objElement.SelectedChanged, AddressOf ElementSelectedChanged
        AddHandler objElement.InitCanvasSize, AddressOf OnInitCanvasSize
        If objElement.Selected = True Then
            ElementSelectedChanged(Me, New EventArgs)
        End If
    End Sub
    Public Sub Remove(ByVal objElement As clsElement)
        ' Handlers come off so a removed element no longer repaints or notifies through this
        ' collection.
        List.Remove(objElement)
        RemoveHandler objElement.InvalidateCanvas, AddressOf OnInvalidateCanvas
        RemoveHandler objElement.SelectedChanged, AddressOf ElementSelectedChanged
        RemoveHandler objElement.InitCanvasSize, AddressOf OnInitCanvasSize
        ' Removing a selected element changes the selection even though the element's Selected
        ' flag does not change, hence the explicit notice.
        If objElement.Selected = True Then
            ElementSelectedChanged(Me, New EventArgs)
        End If
    End Sub
    Private Sub ElementSelectedChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Forwards the original sender unchanged, normally the element itself.
        RaiseEvent SelectedChanged(sender, e)
    End Sub
    Private Sub OnInvalidateCanvas(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent InvalidateCanvas(sender, e)
    End Sub
    Private Sub OnInitCanvasSize(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent InitCanvasSize(sender, e)
    End Sub

    'IDisposable
    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                ' Only unsubscribes: the elements stay in the list and are not disposed, so their
                ' pens are released only when each element's own Dispose is called.
                For Each objElement As clsElement In List
                    RemoveHandler objElement.InvalidateCanvas, AddressOf OnInvalidateCanvas
                    RemoveHandler objElement.SelectedChanged, AddressOf ElementSelectedChanged
                    RemoveHandler objElement.InitCanvasSize, AddressOf OnInitCanvasSize
                Next
            End If
        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#End Region

End Class
