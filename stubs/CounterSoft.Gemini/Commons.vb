' A stand-in for the CounterSoft.Gemini.Commons entities, not the real library: only the members
' the program uses (src/uctlGeminiServerControl.vb), as plain classes. The services in
' Services.vb carry them to the replacement server.

Namespace CounterSoft.Gemini.Commons

    ''' <summary>
    ''' Base of the entities; State tells the server what to do with an entity it receives.
    ''' </summary>
    Public Class BaseEN

        Public Enum EntityState
            None = 0
            Add = 1
            Update = 2
            Delete = 3
        End Enum

        Private mintState As EntityState = EntityState.None

        Public Property State() As EntityState
            Get
                Return mintState
            End Get
            Set(ByVal value As EntityState)
                mintState = value
            End Set
        End Property

    End Class

    Public Class UserEN
        Inherits BaseEN

        Private mintUserID As Integer

        ''' <summary>0 when no user was signed in.</summary>
        Public Property UserID() As Integer
            Get
                Return mintUserID
            End Get
            Set(ByVal value As Integer)
                mintUserID = value
            End Set
        End Property

    End Class

    Public Class IssueEN
        Inherits BaseEN

        Private mintIssueID As Integer
        Private mintProjectID As Integer

        ''' <summary>0 when the issue asked for does not exist.</summary>
        Public Property IssueID() As Integer
            Get
                Return mintIssueID
            End Get
            Set(ByVal value As Integer)
                mintIssueID = value
            End Set
        End Property

        Public Property ProjectID() As Integer
            Get
                Return mintProjectID
            End Get
            Set(ByVal value As Integer)
                mintProjectID = value
            End Set
        End Property

    End Class

    Public Class IssueCommentEN
        Inherits BaseEN

        Private mintIssueID As Integer
        Private mintProjectID As Integer
        Private mintUserID As Integer
        Private mstrComment As String
        Private mobjAttachment As FileEN

        Public Property IssueID() As Integer
            Get
                Return mintIssueID
            End Get
            Set(ByVal value As Integer)
                mintIssueID = value
            End Set
        End Property

        Public Property ProjectID() As Integer
            Get
                Return mintProjectID
            End Get
            Set(ByVal value As Integer)
                mintProjectID = value
            End Set
        End Property

        Public Property UserID() As Integer
            Get
                Return mintUserID
            End Get
            Set(ByVal value As Integer)
                mintUserID = value
            End Set
        End Property

        Public Property Comment() As String
            Get
                Return mstrComment
            End Get
            Set(ByVal value As String)
                mstrComment = value
            End Set
        End Property

        ''' <summary>A file stored with the comment, or Nothing.</summary>
        Public Property Attachment() As FileEN
            Get
                Return mobjAttachment
            End Get
            Set(ByVal value As FileEN)
                mobjAttachment = value
            End Set
        End Property

    End Class

    Public Class FileEN
        Inherits BaseEN

        Private mintContentLength As Integer
        Private mstrContentType As String
        Private mstrFileName As String
        Private mintProjectID As Integer
        Private mintIssueID As Integer
        Private mbytFileData As Byte()

        Public Property ContentLength() As Integer
            Get
                Return mintContentLength
            End Get
            Set(ByVal value As Integer)
                mintContentLength = value
            End Set
        End Property

        Public Property ContentType() As String
            Get
                Return mstrContentType
            End Get
            Set(ByVal value As String)
                mstrContentType = value
            End Set
        End Property

        Public Property FileName() As String
            Get
                Return mstrFileName
            End Get
            Set(ByVal value As String)
                mstrFileName = value
            End Set
        End Property

        Public Property ProjectID() As Integer
            Get
                Return mintProjectID
            End Get
            Set(ByVal value As Integer)
                mintProjectID = value
            End Set
        End Property

        Public Property IssueID() As Integer
            Get
                Return mintIssueID
            End Get
            Set(ByVal value As Integer)
                mintIssueID = value
            End Set
        End Property

        Public Property FileData() As Byte()
            Get
                Return mbytFileData
            End Get
            Set(ByVal value As Byte())
                mbytFileData = value
            End Set
        End Property

    End Class

End Namespace
