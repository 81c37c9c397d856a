' A stand-in for the MAPI messages control (AxMSMAPI.AxMAPIMessages of MSMAPI32.OCX), not the
' real ActiveX control, which exists only on Windows. Compose starts a new mail; Send hands it on
' the way a mail client's compose window would: as an .eml file (RFC 822 with a MIME multipart,
' the note text and the attachment in base64 under its file name) in the outbox folder, the path
' in the environment variable RALLALIN_OUTBOX, else rallalin-outbox in the temp folder.
Imports System.Windows.Forms

Public Class AxMAPIMessages : Inherits Control : Implements System.ComponentModel.ISupportInitialize

  Private mobjOcxState As AxHost.State
  Private mintSessionID As Integer = 0
  Private mblnComposing As Boolean = False
  Private mstrMsgSubject As String = ""
  Private mstrMsgNoteText As String = ""
  Private mstrAttachmentPathName As String = ""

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
  ''' The session (AxMAPISession.SessionID) the messages belong to.
  ''' </summary>
  Public Property SessionID() As Integer
    Get
      Return mintSessionID
    End Get
    Set(ByVal value As Integer)
      mintSessionID = value
    End Set
  End Property

  Public Property MsgSubject() As String
    Get
      Return mstrMsgSubject
    End Get
    Set(ByVal value As String)
      mstrMsgSubject = value
    End Set
  End Property

  Public Property MsgNoteText() As String
    Get
      Return mstrMsgNoteText
    End Get
    Set(ByVal value As String)
      mstrMsgNoteText = value
    End Set
  End Property

  ''' <summary>
  ''' The full path of the file attached to the mail.
  ''' </summary>
  Public Property AttachmentPathName() As String
    Get
      Return mstrAttachmentPathName
    End Get
    Set(ByVal value As String)
      mstrAttachmentPathName = value
    End Set
  End Property

  ''' <summary>
  ''' Starts a new, empty mail in the session.
  ''' </summary>
  Public Sub Compose()
    If mintSessionID = 0 Then Throw New InvalidOperationException("MAPI: not signed on.")
    mstrMsgSubject = ""
    mstrMsgNoteText = ""
    mstrAttachmentPathName = ""
    mblnComposing = True
  End Sub

  ''' <summary>
  ''' Hands the composed mail on to the outbox folder. With vDialog True the mail is marked as
  ''' unsent (X-Unsent), as one left in a compose window for the user to address.
  ''' </summary>
  Public Sub Send(ByVal vDialog As Object)
    If mintSessionID = 0 Then Throw New InvalidOperationException("MAPI: not signed on.")
    If Not mblnComposing Then Throw New InvalidOperationException("MAPI: no message composed.")

    Dim strOutbox As String = Environment.GetEnvironmentVariable("RALLALIN_OUTBOX")
    If String.IsNullOrEmpty(strOutbox) Then strOutbox = System.IO.Path.Combine(System.IO.Path.GetTempPath, "rallalin-outbox")
    System.IO.Directory.CreateDirectory(strOutbox)

    Dim strBoundary As String = "----=_Part_" & Guid.NewGuid.ToString("N")
    Dim objMail As New System.Text.StringBuilder
    objMail.Append("Date: " & DateTime.Now.ToString("ddd, dd MMM yyyy HH:mm:ss ", Globalization.CultureInfo.InvariantCulture) & DateTime.Now.ToString("zzz").Replace(":", "") & vbCrLf)
    objMail.Append("Subject: " & EncodeHeader(mstrMsgSubject) & vbCrLf)
    objMail.Append("MIME-Version: 1.0" & vbCrLf)
    If CBool(vDialog) Then objMail.Append("X-Unsent: 1" & vbCrLf)
    objMail.Append("Content-Type: multipart/mixed; boundary=""" & strBoundary & """" & vbCrLf)
    objMail.Append(vbCrLf)
    objMail.Append("--" & strBoundary & vbCrLf)
    objMail.Append("Content-Type: text/plain; charset=utf-8" & vbCrLf)
    objMail.Append("Content-Transfer-Encoding: base64" & vbCrLf)
    objMail.Append(vbCrLf)
    objMail.Append(ToBase64Lines(System.Text.Encoding.UTF8.GetBytes(mstrMsgNoteText)))

    If mstrAttachmentPathName.Length > 0 Then
      ' MAPI paths may use "\" as well as "/" between folders.
      Dim strFileName As String = mstrAttachmentPathName.Substring(mstrAttachmentPathName.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
      objMail.Append("--" & strBoundary & vbCrLf)
      objMail.Append("Content-Type: " & GetContentType(strFileName) & "; name=""" & strFileName & """" & vbCrLf)
      objMail.Append("Content-Transfer-Encoding: base64" & vbCrLf)
      objMail.Append("Content-Disposition: attachment; filename=""" & strFileName & """" & vbCrLf)
      objMail.Append(vbCrLf)
      objMail.Append(ToBase64Lines(System.IO.File.ReadAllBytes(mstrAttachmentPathName)))
    End If
    objMail.Append("--" & strBoundary & "--" & vbCrLf)

    Dim strFile As String = System.IO.Path.Combine(strOutbox, DateTime.Now.ToString("yyyyMMdd-HHmmss") & "_" & Guid.NewGuid.ToString("N") & ".eml")
    System.IO.File.WriteAllText(strFile, objMail.ToString, System.Text.Encoding.ASCII)
    mblnComposing = False
  End Sub

  Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
  End Sub

  Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
  End Sub

  ''' <summary>
  ''' A header value as it is, or RFC 2047 encoded when it is not plain ASCII.
  ''' </summary>
  Private Shared Function EncodeHeader(ByVal strValue As String) As String
    For Each chrChar As Char In strValue
      If AscW(chrChar) > 126 OrElse AscW(chrChar) < 32 Then Return "=?utf-8?B?" & Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(strValue)) & "?="
    Next
    Return strValue
  End Function

  Private Shared Function ToBase64Lines(ByVal bytData() As Byte) As String
    Return Convert.ToBase64String(bytData, Base64FormattingOptions.InsertLineBreaks) & vbCrLf
  End Function

  Private Shared Function GetContentType(ByVal strFileName As String) As String
    Select Case System.IO.Path.GetExtension(strFileName).ToLowerInvariant
      Case ".png"
        Return "image/png"
      Case ".jpg", ".jpeg"
        Return "image/jpeg"
      Case ".bmp"
        Return "image/bmp"
      Case Else
        Return "application/octet-stream"
    End Select
  End Function

End Class
