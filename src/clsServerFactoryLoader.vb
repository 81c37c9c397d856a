Public Class clsServerFactoryLoader

    Private Shared mobjServerFactoryList As List(Of clsServerFactory)
    Private Shared mobjLock As New Object

    ''' <summary>
    ''' Matches case-insensitively and returns Nothing when no factory fits. A Nothing type throws.
    ''' </summary>
    Public Shared Function GetFactory(ByVal strServerType As String) As clsServerFactory

        Init()

        For Each objServerFactory As clsServerFactory In mobjServerFactoryList
            If objServerFactory.ServerType.ToUpper = strServerType.ToUpper Then
                Return objServerFactory
            End If
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' Returns the shared list itself, so changes to it are seen by every caller.
    ''' </summary>
    Public Shared Function GetFactoryList() As List(Of clsServerFactory)

        Init()

        Return mobjServerFactoryList

    End Function

    Private Shared Sub Init()

        If IsNothing(mobjServerFactoryList) Then
            SyncLock (mobjLock)

                ' List order is display order, and the first factory whose type matches wins in
                ' GetFactory.
                mobjServerFactoryList = New List(Of clsServerFactory)

                mobjServerFactoryList.Add(New clsFogBugzServerFactory)
                mobjServerFactoryList.Add(New clsGeminiServerFactory)
                mobjServerFactoryList.Add(New clsBugTrackerNetServerFactory)
                mobjServerFactoryList.Add(New clsOnTimeServerFactory)
                mobjServerFactoryList.Add(New clsSharpForgeServerFactory)
                mobjServerFactoryList.Add(New clsMantisServerFactory)
                mobjServerFactoryList.Add(New clsDoneDoneServerFactory)
                mobjServerFactoryList.Add(New clsJiraServerFactory)
                mobjServerFactoryList.Add(New clsSpiraTestServerFactory)
                mobjServerFactoryList.Add(New clsElementoolServerFactory)
                mobjServerFactoryList.Add(New clsSkypeServerFactory)
                mobjServerFactoryList.Add(New clsMailClientServerFactory)
                mobjServerFactoryList.Add(New clsApplicationServerFactory)

            End SyncLock
        End If

    End Sub


End Class
