''' <summary>
''' Keeps one shared, lazily built list of every server factory and finds the factory for a given
''' type key. Both public methods call Init first, so the list exists before any lookup.
''' </summary>
Public Class clsServerFactoryLoader

    Private Shared mobjServerFactoryList As List(Of clsServerFactory)
    Private Shared mobjLock As New Object

    Public Shared Function GetFactory(ByVal strServerType As String) As clsServerFactory

        Init()

        For Each objServerFactory As clsServerFactory In mobjServerFactoryList
            ' Case is ignored by upper-casing both sides, and the first match in registration
            ' order wins. Nothing is returned when no type matches, and a Nothing argument throws
            ' on ToUpper.
            If objServerFactory.ServerType.ToUpper = strServerType.ToUpper Then
                Return objServerFactory
            End If
        Next

        Return Nothing

    End Function

    Public Shared Function GetFactoryList() As List(Of clsServerFactory)

        Init()

        ' Returns the shared list itself, so any change a caller makes is seen by every later
        ' lookup.
        Return mobjServerFactoryList

    End Function

    Private Shared Sub Init()

        ' Double-checked locking: the outer test skips the lock once the list exists, and the
        ' inner test stops a thread that waited on the lock from building the list again.
        If IsNothing(mobjServerFactoryList) Then
            SyncLock (mobjLock)
                If IsNothing(mobjServerFactoryList) Then

                    Dim objList As New List(Of clsServerFactory)

                    objList.Add(New clsFogBugzServerFactory)
                    objList.Add(New clsGeminiServerFactory)
                    objList.Add(New clsBugTrackerNetServerFactory)
                    objList.Add(New clsOnTimeServerFactory)
                    objList.Add(New clsSharpForgeServerFactory)
                    objList.Add(New clsMantisServerFactory)
                    objList.Add(New clsDoneDoneServerFactory)
                    objList.Add(New clsJiraServerFactory)
                    objList.Add(New clsSpiraTestServerFactory)
                    objList.Add(New clsElementoolServerFactory)
                    objList.Add(New clsSkypeServerFactory)
                    objList.Add(New clsMailClientServerFactory)
                    objList.Add(New clsApplicationServerFactory)

                    ' The list is published only after it is full, so a thread passing the
                    ' unlocked check never sees it half-built.
                    mobjServerFactoryList = objList

                End If
            End SyncLock
        End If

    End Sub


End Class
