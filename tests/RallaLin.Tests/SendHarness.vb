''' <summary>
''' Sends the editor's image to one configured server as a user would: the server is the only one in
''' the settings, frmMain shows an area screenshot, the server's send control is set up and its Send
''' button clicked; login and select forms are answered by the given function.
''' </summary>
Public Class SendHarness

    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Seen As New List(Of String)
    Public Success As Boolean

    Public Shared Function TestImage() As Bitmap
        Dim objImage As New Bitmap(120, 80)
        Using g As Graphics = Graphics.FromImage(objImage)
            g.Clear(Color.White)
            g.FillRectangle(Brushes.Red, 10, 10, 40, 30)
        End Using
        Return objImage
    End Function

    ''' <summary>Finds a child control by name anywhere below the parent.</summary>
    Public Shared Function Find(Of T As Control)(ByVal objParent As Control, ByVal strName As String) As T
        Return CType(objParent.Controls.Find(strName, True).First(), T)
    End Function

    Public Shared Function Send(ByVal objServer As clsServer, ByVal prepare As Action(Of uctlServerControl), Optional ByVal answer As Func(Of Form, Boolean) = Nothing) As SendHarness
        Dim objResult As New SendHarness
        Dim blnDone As Boolean = False
        clsSettings.LoadSettings()
        clsSettings.ServerList = New List(Of clsServer) From {objServer}
        clsSettings.SelectedServerIndex = objServer.Index
        Using objWatcher As New DialogWatcher(answer), frm As New frmMain
            frm.Init()
            frm.SetAreaScreenshot(TestImage())
            frm.FormShow()
            Dim ctl As uctlServerControl = frm.uctlServerControlSelection.pnlServerControl.Controls.OfType(Of uctlServerControl)().First()
            If prepare IsNot Nothing Then prepare(ctl)
            AddHandler frm.EndSending, Sub(sender As Object, e As clsEndSendingEventArgs)
                                           objResult.Success = e.SuccessSend
                                           blnDone = True
                                       End Sub
            Find(Of Button)(ctl, "cmdSend").PerformClick()
            DialogWatcher.WaitFor(Function() blnDone, 60)
            DialogWatcher.WaitFor(Function() False, 1)
            objResult.Messages.AddRange(objWatcher.Messages)
            objResult.Seen.AddRange(objWatcher.Seen)
            ' The factory keeps one send control for the program's life (as its one frmMain does):
            ' take it off this form before it is disposed, so the next send of the type can use it.
            frm.uctlServerControlSelection.InitServer(New List(Of clsServer))
        End Using
        Return objResult
    End Function

    ''' <summary>Answers a login form (ShowMessage/UserName/Password/RememberUser) with these values.</summary>
    Public Shared Function Login(ByVal frm As Form, ByVal strUser As String, ByVal strPassword As String) As Boolean
        CallByName(frm, "UserName", CallType.Let, strUser)
        CallByName(frm, "Password", CallType.Let, strPassword)
        frm.DialogResult = DialogResult.OK
        Return True
    End Function

    ''' <summary>Journal lines of the replacement server, one per stored item.</summary>
    Public Shared Function Journal() As String()
        Dim strFile As String = Path.Combine(TestEnvironment.ServerFiles, "journal.txt")
        If Not File.Exists(strFile) Then Return New String() {}
        Return File.ReadAllLines(strFile)
    End Function

End Class
