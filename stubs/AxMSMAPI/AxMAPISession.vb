' A stand-in for the MAPI session control (AxMSMAPI.AxMAPISession of MSMAPI32.OCX), not the real
' ActiveX control, which exists only on Windows. It is a plain Control, so that creating it and
' reading its Handle work as they do for the ActiveX control. SignOn gives a new session number,
' SignOff ends it; AxMAPIMessages writes the mails of a session to the outbox folder.
Imports System.Windows.Forms

Public Class AxMAPISession : Inherits Control : Implements System.ComponentModel.ISupportInitialize

  Private Shared mintLastSessionID As Integer = 0

  Private mobjOcxState As AxHost.State
  Private mblnLogonUI As Boolean = True
  Private mblnDownLoadMail As Boolean = True
  Private mintSessionID As Integer = 0

  Public Sub New()
    MyBase.New()
    ' The MAPI controls are invisible at run time.
    Me.Visible = False
  End Sub

  ''' <summary>
  ''' The state the designer saved for the ActiveX control; kept as it is.
  ''' </summary>
  Public Property OcxState() As AxHost.State
    Get
      Return mobjOcxState
    End Get
    Set(ByVal value As AxHost.State)
      mobjOcxState = value
    End Set
  End Property

  ''' <summary>
  ''' Whether the mail client may ask for a logon at SignOn.
  ''' </summary>
  Public Property LogonUI() As Boolean
    Get
      Return mblnLogonUI
    End Get
    Set(ByVal value As Boolean)
      mblnLogonUI = value
    End Set
  End Property

  ''' <summary>
  ''' Whether new mail is fetched at SignOn; the outbox has nothing to fetch.
  ''' </summary>
  Public Property DownLoadMail() As Boolean
    Get
      Return mblnDownLoadMail
    End Get
    Set(ByVal value As Boolean)
      mblnDownLoadMail = value
    End Set
  End Property

  ''' <summary>
  ''' The number of the open session; 0 when signed off.
  ''' </summary>
  Public ReadOnly Property SessionID() As Integer
    Get
      Return mintSessionID
    End Get
  End Property

  Public Sub SignOn()
    If mintSessionID <> 0 Then Throw New InvalidOperationException("MAPI: already signed on.")
    mintSessionID = System.Threading.Interlocked.Increment(mintLastSessionID)
  End Sub

  Public Sub SignOff()
    If mintSessionID = 0 Then Throw New InvalidOperationException("MAPI: not signed on.")
    mintSessionID = 0
  End Sub

  Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
  End Sub

  Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
  End Sub

End Class
