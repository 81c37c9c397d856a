Imports System.IO
Imports System.Net
Imports System.Xml.XPath
Imports System.ComponentModel

''' <summary>
''' Checks for a newer release, downloads its installer to the temp folder and launches it. Loading
''' the form runs a synchronous check through clsUpdate.GetUpdateState. That result is kept in
''' mobjUpdateState and decides which controls InitView shows. Clicking update starts an
''' asynchronous WebClient download, and that client's progress and completion events update the
''' bar. When the download ends, the form either runs the downloaded file and closes, or falls back
''' to the canceled or no-connection view. The update button appears only after a check has found an
''' update, because the download reads its URL and file name from mobjUpdateState.
''' </summary>
Public Class frmUpdate

    ''' <summary>
    ''' View states of the form; each value maps to one Case in InitView that sets button visibility
    ''' and the description text.
    ''' </summary>
    Private Enum enumViewState
        None
        Checking
        UpdateAvailable
        NoConnectionToUpdateServer
        NoUpdateAvailable
        Downloading
        DownloadCanceled
        Installing
    End Enum

    ''' <summary>
    ''' Result of the last check, read for the Version, FileName and URL. It stays Nothing until
    ''' CheckUpdate has run.
    ''' </summary>
    Private mobjUpdateState As clsUpdateState

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The client is created in the constructor, so the proxy settings below apply to every
        ' download this form starts.
        mobjWebClient = New System.Net.WebClient

        ' Proxy address, port and optional credentials come from clsSettings. When UpdateUseProxy
        ' is off, the client keeps its default proxy behaviour.
        If clsSettings.UpdateUseProxy Then
            mobjWebClient.Proxy = New System.Net.WebProxy(clsSettings.UpdateProxyAddress, clsSettings.UpdateProxyPort)
            If clsSettings.UpdateUseProxyAuthentication Then
                mobjWebClient.Proxy.Credentials = New NetworkCredential(clsSettings.UpdateProxyAuthenticationUser, clsSettings.UpdateProxyAuthenticationPassword)
            End If
        End If

        ' Starts in the neutral view; Load then moves straight to the Checking view.
        InitView(enumViewState.None)

        clsNLS.NLS.Translate(Me)

    End Sub

    ''' <summary>
    ''' Checking on load shows the user a result without pressing cmdCheck.
    ''' </summary>
    Private Sub frmUpdate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CheckUpdate()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Sets which buttons, progress bar and label are visible and fills lblDescription with the
    ''' translated text for the given state; each view is one Case.
    ''' </summary>
    Private Sub InitView(ByVal intViewState As enumViewState)

        Try
            Select Case intViewState
                Case enumViewState.None
                    cmdUpdate.Visible = False
                    cmdClose.Visible = True
                    cmdCheck.Visible = True
                    cmdCancel.Visible = False
                    barProgress.Visible = False
                    lblProgress.Visible = False
                    lblDescription.Text = clsNLS.NLS.GetTranslation(95)
                Case enumViewState.Checking
                    cmdUpdate.Visible = False
                    cmdClose.Visible = False
                    cmdCheck.Visible = False
                    cmdCancel.Visible = True
                    cmdReleaseNotes.Visible = False
                    barProgress.Visible = False
                    lblProgress.Visible = False
                    lblDescription.Text = clsNLS.NLS.GetTranslation(96)
                Case enumViewState.NoConnectionToUpdateServer
                    cmdUpdate.Visible = False
                    cmdClose.Visible = True
                    cmdCheck.Visible = True
                    cmdCancel.Visible = False
                    cmdReleaseNotes.Visible = False
                    barProgress.Visible = False
                    lblProgress.Visible = False
                    lblDescription.Text = clsNLS.NLS.GetTranslation(101) & vbNewLine & vbNewLine & _
                        String.Format(clsNLS.NLS.GetTranslation(102), "http://www.product-updates.example")
                ' A canceled download returns to the same view as a found update, so the user can
                ' start it again. The text reads mobjUpdateState.Version, so this case needs a
                ' finished check.
                Case enumViewState.UpdateAvailable, enumViewState.DownloadCanceled
                    cmdUpdate.Visible = True
                    cmdClose.Visible = True
                    cmdCheck.Visible = False
                    cmdCancel.Visible = False
                    cmdReleaseNotes.Visible = True
                    barProgress.Visible = False
                    lblProgress.Visible = False
                    lblDescription.Text = clsNLS.NLS.GetTranslation(100) & vbNewLine & vbNewLine & _
                        clsNLS.NLS.GetTranslation(38) & " " & mobjUpdateState.Version
                Case enumViewState.NoUpdateAvailable
                    cmdUpdate.Visible = False
                    cmdClose.Visible = True
                    cmdCheck.Visible = False
                    cmdCancel.Visible = False
                    cmdReleaseNotes.Visible = False
                    barProgress.Visible = False
                    lblProgress.Visible = False
                    lblDescription.Text = clsNLS.NLS.GetTranslation(99)
                ' Cancel is the only visible button while downloading, so the form's own Close
                ' button cannot be used mid-download.
                Case enumViewState.Downloading
                    cmdUpdate.Visible = False
                    cmdClose.Visible = False
                    cmdCheck.Visible = False
                    cmdCancel.Visible = True
                    cmdReleaseNotes.Visible = False
                    barProgress.Visible = True
                    lblProgress.Visible = True
                    lblDescription.Text = clsNLS.NLS.GetTranslation(98)
                Case enumViewState.Installing
                    cmdUpdate.Visible = False
                    cmdClose.Visible = True
                    cmdCheck.Visible = False
                    cmdCancel.Visible = False
                    cmdReleaseNotes.Visible = False
                    barProgress.Visible = False
                    lblProgress.Visible = False
                    lblDescription.Text = clsNLS.NLS.GetTranslation(97)
            End Select

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Full temp-folder path of the downloaded installer; StartUpdate sets it and
    ''' DownloadFileCompleted runs it.
    ''' </summary>
    Private mstrDestinationFile As String

    ''' <summary>
    ''' WithEvents connects the DownloadProgressChanged and DownloadFileCompleted handlers below to
    ''' this instance.
    ''' </summary>
    Private WithEvents mobjWebClient As WebClient

    ''' <summary>
    ''' Shows the Checking view, asks clsUpdate for the state and maps it to one of three result
    ''' views.
    ''' </summary>
    Private Sub CheckUpdate()

        Try
            InitView(enumViewState.Checking)

            mobjUpdateState = clsUpdate.GetUpdateState()

            Select Case mobjUpdateState.State
                Case clsUpdateState.enumUpdateState.UpdateAvailable
                    InitView(enumViewState.UpdateAvailable)
                Case clsUpdateState.enumUpdateState.NoUpdateAvailable
                    InitView(enumViewState.NoUpdateAvailable)
                ' Any state other than UpdateAvailable or NoUpdateAvailable is shown as a failed
                ' connection.
                Case Else
                    InitView(enumViewState.NoConnectionToUpdateServer)
            End Select

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try

    End Sub

    Private Sub StartUpdate()

        Try
            ' Reset before switching views, so a second download after a cancel does not show the
            ' old percentage and byte count.
            barProgress.Value = 0
            lblProgress.Text = ""

            InitView(enumViewState.Downloading)

            ' Path.GetFileName drops any directory part of the reported name, for example
            ' "sub/setup.exe" gives "setup.exe", so the file is written directly into the temp
            ' folder. An empty result, as with a name ending in a slash, is rejected.
            Dim strFileName As String = Path.GetFileName(mobjUpdateState.FileName)
            If String.IsNullOrEmpty(strFileName) Then
                Throw New InvalidDataException("The update file name is not valid.")
            End If

            mstrDestinationFile = Path.Combine(Path.GetTempPath, strFileName)

            ' Returns at once; the download runs in the background and reports back only through
            ' the WebClient events below.
            mobjWebClient.DownloadFileAsync(New Uri(mobjUpdateState.URL), mstrDestinationFile)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try

    End Sub

    Private Sub cmdCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheck.Click
        Try
            CheckUpdate()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        Try
            StartUpdate()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' IsBusy tells a running download apart from the check, which is the only other time Cancel is
    ''' visible.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            If mobjWebClient.IsBusy Then
                'Cancel the update
                mobjWebClient.CancelAsync()

                ' The view switches immediately. The completed event later fires with Cancelled
                ' set and applies the same view again.
                InitView(enumViewState.DownloadCanceled)

            Else
                'Cancel checking
                InitView(enumViewState.None)
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdReleaseNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReleaseNotes.Click
        Try
            basGlobal.ShowOnlineReleaseNotes()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#Region " WebClient "

    ''' <summary>
    ''' Copies the percentage into the bar and shows received and total bytes, each formatted by
    ''' clsHelper.GetFormatedSize and joined by a slash. InitView is re-applied on every progress
    ''' event.
    ''' </summary>
    Private Sub mobjWebClient_DownloadProgressChanged(ByVal sender As Object, _
        ByVal e As System.Net.DownloadProgressChangedEventArgs) _
        Handles mobjWebClient.DownloadProgressChanged

        Try
            barProgress.Value = e.ProgressPercentage
            lblProgress.Text = clsHelper.GetFormatedSize(e.BytesReceived) & " / " & _
                clsHelper.GetFormatedSize(e.TotalBytesToReceive)
            InitView(enumViewState.Downloading)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Cancelled is tested before Error, so a user cancel shows the canceled view. Any other
    ''' failure is shown as no connection, and only a clean finish reaches the installer.
    ''' </summary>
    Private Sub mobjWebClient_DownloadFileCompleted(ByVal sender As Object, _
        ByVal e As System.ComponentModel.AsyncCompletedEventArgs) _
        Handles mobjWebClient.DownloadFileCompleted

        Try
            If e.Cancelled Then
                InitView(enumViewState.DownloadCanceled)
            ElseIf Not IsNothing(e.Error) Then
                InitView(enumViewState.NoConnectionToUpdateServer)
            Else
                'Start the installer
                InitView(enumViewState.Installing)
                ' Opens the downloaded file through Process.Start, then closes this form.
                Process.Start(mstrDestinationFile)

                'Close application
                Me.Close()
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try

    End Sub

#End Region

End Class
