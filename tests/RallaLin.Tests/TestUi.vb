Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives the program's forms as a user would under Xvfb. Any modal form that opens while the
''' watcher lives is handed to the answer function, which fills and closes it; an error dialog
''' (frmGEH) or a message box is closed and its text recorded, so a test can assert there was none.
''' </summary>
Public NotInheritable Class DialogWatcher
    Implements IDisposable

    Private WithEvents mtmrWatch As New System.Windows.Forms.Timer With {.Interval = 100}
    Private ReadOnly mobjAnswer As Func(Of Form, Boolean)
    Private ReadOnly mobjHandled As New HashSet(Of Form)

    ''' <summary>Texts of the error dialogs and message boxes that were closed.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Type names of the forms handed to the answer function, in order.</summary>
    Public ReadOnly Seen As New List(Of String)

    Public Sub New(Optional ByVal answer As Func(Of Form, Boolean) = Nothing)
        mobjAnswer = answer
        mtmrWatch.Start()
    End Sub

    Private Sub mtmrWatch_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mtmrWatch.Tick
        ' A timer does not tick again while its own handler runs, so a fresh one watches on while an
        ' answer below opens a dialog in turn.
        Dim tmrDone As System.Windows.Forms.Timer = mtmrWatch
        mtmrWatch = New System.Windows.Forms.Timer With {.Interval = 100}
        mtmrWatch.Start()
        tmrDone.Stop()
        tmrDone.Dispose()
        For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If mobjHandled.Contains(frm) OrElse Not frm.Visible Then Continue For
            If TypeOf frm Is frmGEH Then
                mobjHandled.Add(frm)
                Dim ex As Exception = CType(GetType(frmGEH).GetField("mobjException", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm), Exception)
                Messages.Add("error: " & ex.ToString())
                Console.WriteLine("    error dialog: " & Messages.Last())
                frm.Close()
            ElseIf frm.GetType().Name = "MessageBoxForm" Then
                mobjHandled.Add(frm)
                Messages.Add(String.Join(" ", frm.Controls.Cast(Of Control)().Select(Function(c) c.Text)) & " " & GetMessageBoxText(frm))
                Console.WriteLine("    message box: " & Messages.Last())
                frm.DialogResult = DialogResult.OK
                frm.Close()
            ElseIf frm.Modal AndAlso mobjAnswer IsNot Nothing Then
                mobjHandled.Add(frm)
                Seen.Add(frm.GetType().Name)
                If Not mobjAnswer(frm) Then mobjHandled.Remove(frm)
            End If
        Next
    End Sub

    Private Shared Function GetMessageBoxText(ByVal frm As Form) As String
        For Each f As FieldInfo In frm.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
            If f.FieldType Is GetType(String) Then
                Dim s As String = CStr(f.GetValue(frm))
                If Not String.IsNullOrEmpty(s) Then Return s
            End If
        Next
        Return ""
    End Function

    ''' <summary>Pumps the message loop until the condition holds or the time runs out.</summary>
    Public Shared Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 30) As Boolean
        Dim dtmEnd As Date = Now.AddSeconds(seconds)
        While Now < dtmEnd
            If condition() Then Return True
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        Return condition()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        mtmrWatch.Stop()
        mtmrWatch.Dispose()
    End Sub

End Class
