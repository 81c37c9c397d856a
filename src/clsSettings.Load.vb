''' <summary>
''' Loading half of clsSettings: reads back what SaveSettings writes to SettingsFile.
''' </summary>
Partial Public Class clsSettings

#Region "Methods"

    ''' <summary>
    ''' Reads every value under the section and key names SaveSettings writes. A missing file or
    ''' key (first start) gives the default, and every default is a value the Settings dialog
    ''' accepts. ServerList and CustomCommandList are never Nothing afterwards.
    ''' </summary>
    Public Shared Sub LoadSettings()
        Dim objSettings As clsSettingsValues = clsSettingsValues.FromFile(SettingsFile)

        ' clsNLS fixes its language at first use, and the server factories and clsShortcut below
        ' use it, so the language is set first.
        mstrLanguageID = objSettings.GetSetting("Settings", "LanguageID", "EN")

        ' The key of every stored password. It is created once and SaveSettings keeps it, so saved
        ' passwords decrypt again at the next start.
        mguidClientID = New Guid(objSettings.GetSetting("Settings", "ClientID", Guid.NewGuid.ToString))

        mintScreenshotShortcutKey = CInt(objSettings.GetSetting("Settings", "ScreenshotShortcutKey", CInt(Keys.PrintScreen)))
        mintScreenshotShortcutModifier = CInt(objSettings.GetSetting("Settings", "ScreenshotShortcutModifier", CInt(enumModifiers.None)))
        mintAreaScreenshotShortcutKey = CInt(objSettings.GetSetting("Settings", "AreaScreenshotShortcutKey", CInt(Keys.PrintScreen)))
        mintAreaScreenshotShortcutModifier = CInt(objSettings.GetSetting("Settings", "AreaScreenshotShortcutModifier", CInt(enumModifiers.Control)))
        mintDelayedScreenshotShortcutKey = CInt(objSettings.GetSetting("Settings", "DelayedScreenshotShortcutKey", CInt(Keys.PrintScreen)))
        mintDelayedScreenshotShortcutModifier = CInt(objSettings.GetSetting("Settings", "DelayedScreenshotShortcutModifier", CInt(enumModifiers.Shift)))
        mintDelayedScreenshotDelayTime = CInt(objSettings.GetSetting("Settings", "DelayedScreenshotDelayTime", "5"))

        ' The key is read with the spelling SaveSettings writes. The generic sans-serif family is
        ' installed everywhere and offers every style the font box asks for.
        mstrTextDefaultFontName = objSettings.GetSetting("Settings", "TextDefaultFontNamer", FontFamily.GenericSansSerif.Name)
        msngTextDefaultSize = CSng(objSettings.GetSetting("Settings", "TextDefaultSize", "10"))
        mintTextDefaultStyle = CInt(objSettings.GetSetting("Settings", "TextDefaultStyle", CInt(FontStyle.Regular)))
        mcolTextDefaultColor = Color.FromArgb(CInt(objSettings.GetSetting("Settings", "TextDefaultColor", Color.Black.ToArgb)))

        mintShapeDefaultLineWidth = CInt(objSettings.GetSetting("Settings", "ShapeDefaultLineWidth", "2"))
        mcolShapeDefaultColor = Color.FromArgb(CInt(objSettings.GetSetting("Settings", "ShapeDefaultColor", Color.Red.ToArgb)))
        mintShapeDefaultLineStyle = CInt(objSettings.GetSetting("Settings", "ShapeDefaultLineStyle", CInt(enumLineStyle.Solid)))

        mcolHighlightDefaultColor = Color.FromArgb(CInt(objSettings.GetSetting("Settings", "HighlightDefaultColor", Color.Yellow.ToArgb)))
        mcolInvertedHighlightDefaultColor = Color.FromArgb(CInt(objSettings.GetSetting("Settings", "InvertedHighlightDefaultColor", Color.Black.ToArgb)))

        mcolNoScreenshotDefaultBackColor = Color.FromArgb(CInt(objSettings.GetSetting("Settings", "NoScreenshotDefaultBackColor", Color.White.ToArgb)))

        mintImageDefaultBorderStyle = CInt(objSettings.GetSetting("Settings", "ImageDefaultBorderStyle", CInt(enumLineStyle.None)))

        mblnCheckForUpdates = CBool(objSettings.GetSetting("Settings", "CheckForUpdates", "True"))
        mblnUpdateUseProxy = CBool(objSettings.GetSetting("Settings", "UpdateUseProxy", "False"))
        mstrUpdateProxyAddress = objSettings.GetSetting("Settings", "UpdateProxyAddress", "")
        mintUpdateProxyPort = CInt(objSettings.GetSetting("Settings", "UpdateProxyPort", "8080"))
        mblnUpdateUseProxyAuthentication = CBool(objSettings.GetSetting("Settings", "UpdateUseProxyAuthentication", "False"))
        mstrUpdateProxyAuthenticationUser = objSettings.GetSetting("Settings", "UpdateProxyAuthenticationUser", "")
        mstrUpdateProxyAuthenticationPassword = clsHelper.Decrypt(objSettings.GetSetting("Settings", "UpdateProxyAuthenticationPassword", ""))

        mblnPlayScreenshotSound = CBool(objSettings.GetSetting("Settings", "PlayScreenshotSound", "True"))
        mblnShowMouseCursor = CBool(objSettings.GetSetting("Settings", "ShowMouseCursor", "True"))

        mintMagnifierStyle = CInt(objSettings.GetSetting("Settings", "MagnifierStyle", CInt(enumMagnifierStyle.Round)))
        mintMagnifierShortcutKey = CInt(objSettings.GetSetting("Settings", "MagnifierShortcutKey", CInt(Keys.PrintScreen)))
        mintMagnifierShortcutModifier = CInt(objSettings.GetSetting("Settings", "MagnifierShortcutModifier", CInt(enumModifiers.Control Or enumModifiers.Shift)))
        mintMagnifierSize = CInt(objSettings.GetSetting("Settings", "MagnifierSize", "200"))
        mintMagnifierZoomFactor = CInt(objSettings.GetSetting("Settings", "MagnifierZoomFactor", "2"))

        mintPrintPageAlignment = CInt(objSettings.GetSetting("Settings", "PrintPageAlignment", CInt(enumPrintPageAlignment.NotLandscape)))
        mintPrintPosition = CInt(objSettings.GetSetting("Settings", "PrintPosition", CInt(enumPrintPosition.LeftTop)))
        mintPrintViewType = CInt(objSettings.GetSetting("Settings", "PrintViewType", CInt(enumPrintViewType.Original)))
        mintPrintTextPosition = CInt(objSettings.GetSetting("Settings", "PrintTextPosition", CInt(enumPrintTextPosition.Top)))
        ' Margins are in hundredths of an inch.
        mintPrintMarginLeft = CInt(objSettings.GetSetting("Settings", "PrintMarginLeft", "100"))
        mintPrintMarginRight = CInt(objSettings.GetSetting("Settings", "PrintMarginRight", "100"))
        mintPrintMarginTop = CInt(objSettings.GetSetting("Settings", "PrintMarginTop", "100"))
        mintPrintMarginBottom = CInt(objSettings.GetSetting("Settings", "PrintMarginBottom", "100"))

        ' Each server is rebuilt by the factory of its stored type. An unknown type, or a factory
        ' that returns Nothing, leaves that entry out.
        mobjServerList = New List(Of clsServer)
        For intServerIndex As Integer = 1 To CInt(objSettings.GetSetting("Settings", "ServerCount", "0"))
            Dim objServerFactory As clsServerFactory = clsServerFactoryLoader.GetFactory(objSettings.GetSetting("Server_" & intServerIndex, "Type", ""))
            If Not IsNothing(objServerFactory) Then
                Dim objServer As clsServer = objServerFactory.LoadServer(objSettings, intServerIndex)
                If Not IsNothing(objServer) Then mobjServerList.Add(objServer)
            End If
        Next

        mblnNoServerMessageAtStart = CBool(objSettings.GetSetting("Settings", "NoServerMessageAtStart", "True"))
        mintSelectedServerIndex = CInt(objSettings.GetSetting("Settings", "SelectedServerIndex", "0"))

        ' Commands are numbered 1..N in the order SaveSettings wrote them.
        mobjCustomCommandList = New System.Collections.ArrayList
        For intCommandIndex As Integer = 1 To CInt(objSettings.GetSetting("Settings", "CustomCommandCount", "0"))
            Dim strSection As String = "CustomCommand_" & intCommandIndex
            Dim objShortcut As New clsShortcut(CInt(objSettings.GetSetting(strSection, "ShortcutModifier", "0")), CInt(objSettings.GetSetting(strSection, "ShortcutKey", "0")))
            mobjCustomCommandList.Add(New clsCustomCommand(intCommandIndex, objSettings.GetSetting(strSection, "Name", ""), objSettings.GetSetting(strSection, "URL", ""), objShortcut))
        Next

    End Sub

#End Region

End Class
