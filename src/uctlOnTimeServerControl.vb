' Uploads an image as a PNG attachment to a defect, feature, task or incident on a tracking server
' through its web services. The option buttons pick the item kind and which ID input is shown. The
' Send button collects the server, kind, ID and comment, then runs Send on a thread-pool thread
' through a delegate's BeginInvoke. Send checks that the item exists, uploads the attachment and
' records the outcome in the three shared fields. SendCallback then moves to the UI thread to run
' SendComplete, which raises the end events and shows the recorded message.
Imports RallaLin.OnTimeAttachmentService

Public Class uctlOnTimeServerControl

    ''' <summary>
    ''' The signature matches Send exactly, so BeginInvoke can pass the same arguments through to it
    ''' on a background thread.
    ''' </summary>
    Private Delegate Sub SendDelegate(objImage As Image, objServer As clsOnTimeServer, intSourceType As OnTimeAttachmentService.AttachmentSourceTypes, strSourceID As String, strComment As String)
    Private mobjSend As SendDelegate
    Private mobjSendCallback As AsyncCallback

    Private Delegate Sub SendCompleteDelegate()
    Private mobjSendComplete As SendCompleteDelegate

    ''' <summary>
    ''' Send writes these on the worker thread. SendComplete reads them on the UI thread only after
    ''' EndInvoke, so the write finishes before the read.
    ''' </summary>
    Private mblnSendSuccess As Boolean
    Private mblnShowMessage As Boolean
    Private mstrSendMessage As String

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        clsNLS.NLS.Translate(Me)

        ' Each delegate is built once and reused. EndInvoke in SendCallback must be called on the
        ' same delegate instance whose BeginInvoke started the send.
        mobjSend = New SendDelegate(AddressOf Send)
        mobjSendCallback = New AsyncCallback(AddressOf SendCallback)
        mobjSendComplete = New SendCompleteDelegate(AddressOf SendComplete)

        ' Sets the first input visibility from whichever option button is checked when the form
        ' loads.
        InitSelection()

    End Sub

    ''' <summary>
    ''' All four option handlers just refresh the input visibility, so switching kind swaps between
    ''' the numeric ID box and the incident number text box.
    ''' </summary>
    Private Sub optDefect_CheckedChanged(sender As Object, e As EventArgs) Handles optDefect.CheckedChanged

        Try

            InitSelection()

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try

    End Sub

    Private Sub optFeature_CheckedChanged(sender As Object, e As EventArgs) Handles optFeature.CheckedChanged

        Try

            InitSelection()

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try

    End Sub

    Private Sub optTask_CheckedChanged(sender As Object, e As EventArgs) Handles optTask.CheckedChanged

        Try

            InitSelection()

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try

    End Sub

    Private Sub optIncident_CheckedChanged(sender As Object, e As EventArgs) Handles optIncident.CheckedChanged

        Try

            InitSelection()

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try

    End Sub

    ''' <summary>
    ''' Defect, feature and task are identified by a numeric ID. Any other state is treated as an
    ''' incident, which is identified by its number text and resolved to an ID later.
    ''' </summary>
    Private Sub InitSelection()

        Try

            If (optDefect.Checked OrElse optFeature.Checked OrElse optTask.Checked) Then

                numSourceId.Visible = True
                txtIncidentNumber.Visible = False

                numSourceId.Focus()

            Else

                txtIncidentNumber.Visible = True
                numSourceId.Visible = False

                txtIncidentNumber.Focus()

            End If

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try

    End Sub

    Private Sub cmdSend_Click(sender As Object, e As EventArgs) Handles cmdSend.Click

        Try

            Dim objServer As clsOnTimeServer = Server
            Dim intSourceType As OnTimeAttachmentService.AttachmentSourceTypes
            Dim strSourceID As String

            ' The begin and progress events are raised before the work starts. SendComplete raises
            ' the matching hide and end events when the send finishes.
            RaiseBeginSending(objServer.ServerName)
            RaiseShowProgress(objServer.URL)

            If (optDefect.Checked) Then

                intSourceType = AttachmentSourceTypes.Defect
                ' numSourceId.Value is a Decimal and is converted to a string here. For example,
                ' 42 becomes "42", and CheckSourceExist turns it back into an Integer with CInt.
                strSourceID = numSourceId.Value

            ElseIf (optFeature.Checked) Then

                intSourceType = AttachmentSourceTypes.Feature
                strSourceID = numSourceId.Value

            ElseIf (optTask.Checked) Then

                intSourceType = AttachmentSourceTypes.Task
                strSourceID = numSourceId.Value

            Else

                intSourceType = AttachmentSourceTypes.Incident
                strSourceID = txtIncidentNumber.Text

            End If

            ' GetImage runs here on the UI thread. The image it returns is owned by Send from this
            ' point on, and Send disposes it. No state object is passed, because SendCallback
            ' reads the delegate field instead.
            mobjSend.BeginInvoke(GetImage, objServer, intSourceType, strSourceID, txtComment.Text, mobjSendCallback, Nothing)

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try

    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread. It touches no controls and reports only through the shared
    ''' fields.
    ''' </summary>
    Private Sub Send(objImage As Image,
                     objServer As clsOnTimeServer,
                     intSourceType As OnTimeAttachmentService.AttachmentSourceTypes,
                     strSourceID As String,
                     strComment As String)

        Try

            ' Cleared first so that a failure on this run is never reported as a success.
            mblnSendSuccess = False
            Dim intSendID As Integer

            ' intSendID is filled ByRef with the server's internal ID. For incidents, that ID is
            ' resolved from the incident number.
            Select Case CheckSourceExist(objServer, intSourceType, strSourceID, intSendID)

                ' The item was not found, so no upload happens. A kind-specific message is stored
                ' and success stays False. The Finally block still disposes the image after Exit
                ' Sub.
                Case enumCheckSourceResult.OK_NotExist

                    Select Case intSourceType

                        Case AttachmentSourceTypes.Defect

                            mblnShowMessage = True
                            mstrSendMessage = clsNLS.NLS.GetTranslation(139) + vbCrLf + _
                                              vbCrLf + _
                                              clsNLS.NLS.GetTranslation(186)
                            Exit Sub

                        Case AttachmentSourceTypes.Feature

                            mblnShowMessage = True
                            mstrSendMessage = clsNLS.NLS.GetTranslation(139) + vbCrLf + _
                                              vbCrLf + _
                                              clsNLS.NLS.GetTranslation(187)
                            Exit Sub


                        Case AttachmentSourceTypes.Task

                            mblnShowMessage = True
                            mstrSendMessage = clsNLS.NLS.GetTranslation(139) + vbCrLf + _
                                              vbCrLf + _
                                              clsNLS.NLS.GetTranslation(188)
                            Exit Sub

                        Case AttachmentSourceTypes.Incident

                            mblnShowMessage = True
                            mstrSendMessage = clsNLS.NLS.GetTranslation(139) + vbCrLf + _
                                              vbCrLf + _
                                              clsNLS.NLS.GetTranslation(231)
                            Exit Sub

                    End Select

                Case enumCheckSourceResult.OK_Exist

                    'no action

            End Select

            Dim objAttachment As OnTimeAttachmentService.Attachment
            Dim objMemoryStream As System.IO.MemoryStream
            Dim bytFileData As Byte()

            ' Width times height is only a starting capacity, and the stream grows as needed. For
            ' example, an 800x600 image reserves 480000 bytes.
            objMemoryStream = New System.IO.MemoryStream(objImage.Size.Height * objImage.Size.Width)
            objImage.Save(objMemoryStream, System.Drawing.Imaging.ImageFormat.Png)

            objMemoryStream.Close()
            objMemoryStream.Dispose()

            ' MemoryStream.ToArray still returns the data after Close and Dispose, so reading the
            ' bytes here works.
            bytFileData = objMemoryStream.ToArray


            objAttachment = New OnTimeAttachmentService.Attachment

            With objAttachment
                .AttachDate = Date.Now
                .CreatedById = 1
                .EmailMessageId = 0
                .FileData = bytFileData
                ' The extension matches the PNG format used by Save above.
                .FileName = clsNLS.NLS.GetTranslation(154) + ".png"
                .FullPath = ""
                ' Uses the resolved internal ID rather than the entered text. For an incident,
                ' this is the IncidentID, not the incident number.
                .SourceId = intSendID
                .SourceType = intSourceType
                .StoreInDB = True
                .Description = strComment
            End With

            Using objAttachmentHandler As New AttachmentHandler

                With objAttachmentHandler
                    ' Every service URL in this class is built the same way, by appending a
                    ' backslash and the service page name to the server URL.
                    .Url = objServer.URL + "\AttachmentService.asmx"
                    .AddAttachment(objServer.SecurityToken, objAttachment)
                End With

            End Using

            mblnShowMessage = True
            mstrSendMessage = clsNLS.NLS.GetTranslation(189)

            mblnSendSuccess = True

        Catch exURIF As UriFormatException

            ' A malformed server URL gets message 140. The specific catches come before the
            ' general one so each failure gets its own text.
            mblnSendSuccess = False

            mblnShowMessage = True
            mstrSendMessage = clsNLS.NLS.GetTranslation(139) + vbCrLf + _
                              vbCrLf + _
                              clsNLS.NLS.GetTranslation(140)

        Catch exW As System.Net.WebException

            ' Network or HTTP failures, including those raised during the existence check, get
            ' message 166.
            mblnSendSuccess = False

            mblnShowMessage = True
            mstrSendMessage = clsNLS.NLS.GetTranslation(139) + vbCrLf + _
                              vbCrLf + _
                              clsNLS.NLS.GetTranslation(166)

        Catch ex As Exception

            ' Any other failure shows the exception's own message after the generic text. A
            ' non-numeric ID failing in CInt would land here.
            mblnSendSuccess = False

            mblnShowMessage = True
            mstrSendMessage = clsNLS.NLS.GetTranslation(139) + vbCrLf + _
                              vbCrLf + _
                              clsNLS.NLS.GetTranslation(27) + vbCrLf + _
                              vbCrLf + _
                              ex.Message

        Finally

            ' Runs on every path, including the early exits for missing items, so the image is
            ' released exactly once.
            If objImage IsNot Nothing Then objImage.Dispose()

        End Try

    End Sub

    Private Enum enumCheckSourceResult

        OK_Exist = 1
        OK_NotExist = 2

    End Enum

    ''' <summary>
    ''' Looks up the item by kind through its own service and returns OK_NotExist when the service
    ''' returns Nothing. Exceptions go up to Send's handlers.
    ''' </summary>
    Private Function CheckSourceExist(objServer As clsOnTimeServer,
                                      intSourceType As OnTimeAttachmentService.AttachmentSourceTypes,
                                      strSourceID As String,
                                      ByRef intSendID As Integer) As enumCheckSourceResult

        Try

            Select Case intSourceType

                Case AttachmentSourceTypes.Defect

                    intSendID = CInt(strSourceID)

                    Dim objDefect As OnTimeDefectService.Defect

                    Using objDefectHandler As New OnTimeDefectService.DefectHandler

                        With objDefectHandler

                            .Url = objServer.URL + "\DefectService.asmx"

                            objDefect = .GetByDefectId(objServer.SecurityToken, intSendID)

                            If IsNothing(objDefect) Then Return enumCheckSourceResult.OK_NotExist

                        End With

                    End Using

                Case AttachmentSourceTypes.Feature

                    intSendID = CInt(strSourceID)

                    Dim objFeature As OnTimeFeatureService.Feature

                    Using objFeatureHandler As New OnTimeFeatureService.FeatureHandler

                        With objFeatureHandler

                            .Url = objServer.URL + "\FeatureService.asmx"

                            objFeature = .GetByFeatureId(objServer.SecurityToken, intSendID)

                            If IsNothing(objFeature) Then Return enumCheckSourceResult.OK_NotExist


                        End With

                    End Using

                Case AttachmentSourceTypes.Task

                    intSendID = CInt(strSourceID)

                    Dim objTask As OnTimeTaskService.Task

                    Using objTaskHandler As New OnTimeTaskService.TaskHandler

                        With objTaskHandler

                            .Url = objServer.URL + "\TaskService.asmx"

                            objTask = .GetByTaskId(objServer.SecurityToken, intSendID)

                            If IsNothing(objTask) Then Return enumCheckSourceResult.OK_NotExist

                        End With

                    End Using


                ' Incidents need two calls. First the number is mapped to an ID by scanning all
                ' incidents, then the item is fetched by that ID.
                Case AttachmentSourceTypes.Incident

                    Dim objIncident As OnTimeIncidentService.Incident

                    Using objIncidentHandler As New OnTimeIncidentService.IncidentHandler

                        With objIncidentHandler

                            .Url = objServer.URL + "\IncidentService.asmx"

                            If Not GetIncinentID(objServer, strSourceID, intSendID) Then

                                Return enumCheckSourceResult.OK_NotExist

                            End If

                            objIncident = .GetByIncidentId(objServer.SecurityToken, intSendID)

                            If IsNothing(objIncident) Then Return enumCheckSourceResult.OK_NotExist

                        End With

                    End Using

            End Select

            ' Reached when the item was found, and also for any source type not listed above.
            Return enumCheckSourceResult.OK_Exist

        Catch ex As Exception

            ' Rethrown so that Send can map the exception type to a message.
            Throw ex

        End Try

    End Function

    ''' <summary>
    ''' Runs on a pool thread. EndInvoke completes the asynchronous call, and Invoke blocks until
    ''' SendComplete has run on the UI thread, so controls and message boxes are used safely.
    ''' </summary>
    Private Sub SendCallback(result As System.IAsyncResult)

        mobjSend.EndInvoke(result)
        Me.Invoke(mobjSendComplete)

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after Send has finished, so the shared fields hold the final result.
    ''' </summary>
    Private Sub SendComplete()

        Try

            RaiseHideProgress()
            RaiseEndSending(mblnSendSuccess)

            If mblnShowMessage = True Then

                MessageBox.Show(mstrSendMessage,
                                "RallaLin",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)

            End If

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try


    End Sub

    ''' <summary>
    ''' Downloads every incident and scans the first table in row order for an IncidentNumber equal
    ''' to the entered text. The first match wins. For example, entering "17" returns the IncidentID
    ''' of the first row whose number is "17". Surrounding spaces in the text prevent a match. If no
    ''' row matches, it returns False and leaves intIncidentID unchanged.
    ''' </summary>
    Private Function GetIncinentID(objServer As clsOnTimeServer,
                                   strIncidentNumber As String,
                                   ByRef intIncidentID As Integer) As Boolean

        Try

            Dim objIncidentDS As DataSet
            Dim objIncidentRow As DataRow

            Using objIncidentHandler As New OnTimeIncidentService.IncidentHandler

                With objIncidentHandler

                    .Url = objServer.URL + "\IncidentService.asmx"

                    objIncidentDS = .GetAllIncidents(objServer.SecurityToken)

                    For Each objIncidentRow In objIncidentDS.Tables(0).Rows

                        If CStr(objIncidentRow("IncidentNumber")) = strIncidentNumber Then

                            intIncidentID = CInt(objIncidentRow("IncidentID"))
                            Return True

                        End If

                    Next

                End With

            End Using

            Return False

        Catch ex As Exception

            Throw ex

        End Try

    End Function

End Class
