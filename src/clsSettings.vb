Imports System
Imports System.Security.Cryptography
Imports System.Drawing.Drawing2D
Imports CounterSoft.Gemini.Commons

''' <summary>
''' Process-wide settings held in shared fields. Every caller reads and writes the same values, and
''' SaveSettings writes them all to SettingsFile at once.
''' </summary>
Partial Public Class clsSettings

#Region "Variables"

    ''' <summary>
    ''' There is no setter, so only code inside this class can change it.
    ''' </summary>
    Private Shared mguidClientID As Guid
    ''' <summary>
    ''' Saved unchanged under the key LanguageID. The setter accepts any string, so nothing here
    ''' ties it to a language the program knows.
    ''' </summary>
    Private Shared mstrLanguageID As String
    ''' <summary>
    ''' Each shortcut is a key plus a modifier, kept in separate fields and saved as two integers.
    ''' </summary>
    Private Shared mintScreenshotShortcutKey As System.Windows.Forms.Keys
    ''' <summary>
    ''' Pairs with the key field above. The two go under separate keys, ScreenshotShortcutKey and
    ''' ScreenshotShortcutModifier, so anything reading the file must combine them again to rebuild
    ''' the shortcut.
    ''' </summary>
    Private Shared mintScreenshotShortcutModifier As enumModifiers
    Private Shared mintAreaScreenshotShortcutKey As System.Windows.Forms.Keys
    Private Shared mintAreaScreenshotShortcutModifier As enumModifiers
    Private Shared mintDelayedScreenshotShortcutKey As System.Windows.Forms.Keys
    Private Shared mintDelayedScreenshotShortcutModifier As enumModifiers
    ''' <summary>
    ''' A plain Integer with no unit or bounds enforced here. Whatever the setter receives,
    ''' including zero or a negative number, is written unchanged.
    ''' </summary>
    Private Shared mintDelayedScreenshotDelayTime As Integer
    Private Shared mstrTextDefaultFontName As String
    ''' <summary>
    ''' The only Single among these fields. SaveSettings passes it on as a Single rather than
    ''' turning it into an Integer the way it does with the enum fields.
    ''' </summary>
    Private Shared msngTextDefaultSize As Single
    ''' <summary>
    ''' FontStyle is a flag set, so one integer can hold several styles at once; the worked value is
    ''' in SaveSettings.
    ''' </summary>
    Private Shared mintTextDefaultStyle As System.Drawing.FontStyle
    ''' <summary>
    ''' Colors are kept as Color structures in memory and become ARGB integers only when
    ''' SaveSettings runs.
    ''' </summary>
    Private Shared mcolTextDefaultColor As System.Drawing.Color
    Private Shared mintShapeDefaultLineWidth As Integer
    Private Shared mcolShapeDefaultColor As System.Drawing.Color
    ''' <summary>
    ''' Shares enumLineStyle with the image border style, so the same stored numbers mean the same
    ''' line styles under both keys.
    ''' </summary>
    Private Shared mintShapeDefaultLineStyle As enumLineStyle
    Private Shared mcolHighlightDefaultColor As System.Drawing.Color
    ''' <summary>
    ''' Saved under its own key, separate from HighlightDefaultColor; neither is derived from the
    ''' other here.
    ''' </summary>
    Private Shared mcolInvertedHighlightDefaultColor As System.Drawing.Color
    Private Shared mcolNoScreenshotDefaultBackColor As System.Drawing.Color
    Private Shared mintImageDefaultBorderStyle As enumLineStyle
    Private Shared mblnCheckForUpdates As Boolean
    ''' <summary>
    ''' The proxy fields below are saved whether or not this flag is set, so switching the proxy off
    ''' keeps the stored address, port and user name.
    ''' </summary>
    Private Shared mblnUpdateUseProxy As Boolean
    Private Shared mstrUpdateProxyAddress As String
    ''' <summary>
    ''' Written as a plain Integer under UpdateProxyPort, separate from the address string.
    ''' </summary>
    Private Shared mintUpdateProxyPort As Integer
    Private Shared mblnUpdateUseProxyAuthentication As Boolean
    Private Shared mstrUpdateProxyAuthenticationUser As String
    ''' <summary>
    ''' Held as plain text in memory; only the saved copy is passed through clsHelper.Encrypt.
    ''' </summary>
    Private Shared mstrUpdateProxyAuthenticationPassword As String
    Private Shared mblnPlayScreenshotSound As Boolean
    Private Shared mblnShowMouseCursor As Boolean
    ''' <summary>
    ''' The property hands out this list itself, so changes made through it are saved without
    ''' assigning it back.
    ''' </summary>
    Private Shared mobjServerList As List(Of clsServer)
    ''' <summary>
    ''' Saved after all server entries, under the same Settings section as the other single values.
    ''' </summary>
    Private Shared mblnNoServerMessageAtStart As Boolean
    ''' <summary>
    ''' SaveSettings renumbers servers and writes the new number of the server held here.
    ''' </summary>
    Private Shared mintSelectedServerIndex As Integer
    ''' <summary>
    ''' Must hold only clsCustomCommand objects; SaveSettings casts every element and throws
    ''' InvalidCastException otherwise.
    ''' </summary>
    Private Shared mobjCustomCommandList As System.Collections.ArrayList
    ''' <summary>
    ''' Magnifier fields follow the screenshot pattern: style and shortcut are saved as enum
    ''' integers, and size and zoom as plain Integers.
    ''' </summary>
    Private Shared mintMagnifierStyle As enumMagnifierStyle
    Private Shared mintMagnifierShortcutKey As System.Windows.Forms.Keys
    Private Shared mintMagnifierShortcutModifier As enumModifiers
    Private Shared mintMagnifierSize As Integer
    Private Shared mintMagnifierZoomFactor As Integer
    ''' <summary>
    ''' The four print layout enums are saved as integers, and the four margins after them as plain
    ''' Integers with no unit fixed here.
    ''' </summary>
    Private Shared mintPrintPageAlignment As enumPrintPageAlignment
    Private Shared mintPrintPosition As enumPrintPosition
    Private Shared mintPrintViewType As enumPrintViewType
    Private Shared mintPrintTextPosition As enumPrintTextPosition
    Private Shared mintPrintMarginLeft As Integer
    Private Shared mintPrintMarginRight As Integer
    Private Shared mintPrintMarginTop As Integer
    Private Shared mintPrintMarginBottom As Integer

#End Region

#Region "Properties"

    ''' <summary>
    ''' Read-only from outside. SaveSettings writes it as text through Guid.ToString, which gives
    ''' the default hyphenated form of 32 hex digits in groups of 8, 4, 4, 4 and 12.
    ''' </summary>
    Public Shared ReadOnly Property ClientID() As Guid
        Get
            Return mguidClientID
        End Get
    End Property

    ' Language settings
    Public Shared Property LanguageID() As String
        Get
            Return mstrLanguageID
        End Get
        Set(ByVal Value As String)
            mstrLanguageID = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores whatever Keys value it gets, including any modifier flag bits that Keys
    ''' itself can carry. SaveSettings writes that whole value as one integer.
    ''' </summary>
    Public Shared Property ScreenshotShortcutKey() As System.Windows.Forms.Keys
        Get
            ' Assigning to the property name sets its return value, the same as Return.
            ScreenshotShortcutKey = mintScreenshotShortcutKey
        End Get
        Set(ByVal Value As System.Windows.Forms.Keys)
            mintScreenshotShortcutKey = Value
        End Set
    End Property

    Public Shared Property ScreenshotShortcutModifier() As enumModifiers
        Get
            Return mintScreenshotShortcutModifier
        End Get
        Set(ByVal Value As enumModifiers)
            mintScreenshotShortcutModifier = Value
        End Set
    End Property

    ''' <summary>
    ''' Same key-and-modifier pattern as the screenshot shortcut. The three shortcuts are saved
    ''' independently, so nothing here stops two of them from holding the same combination.
    ''' </summary>
    Public Shared Property AreaScreenshotShortcutKey() As System.Windows.Forms.Keys
        Get
            Return mintAreaScreenshotShortcutKey
        End Get
        Set(ByVal Value As System.Windows.Forms.Keys)
            mintAreaScreenshotShortcutKey = Value
        End Set
    End Property

    Public Shared Property AreaScreenshotShortcutModifier() As enumModifiers
        Get
            Return mintAreaScreenshotShortcutModifier
        End Get
        Set(ByVal Value As enumModifiers)
            mintAreaScreenshotShortcutModifier = Value
        End Set
    End Property

    Public Shared Property DelayedScreenshotShortcutKey() As System.Windows.Forms.Keys
        Get
            Return mintDelayedScreenshotShortcutKey
        End Get
        Set(ByVal Value As System.Windows.Forms.Keys)
            mintDelayedScreenshotShortcutKey = Value
        End Set
    End Property

    Public Shared Property DelayedScreenshotShortcutModifier() As enumModifiers
        Get
            Return mintDelayedScreenshotShortcutModifier
        End Get
        Set(ByVal Value As enumModifiers)
            mintDelayedScreenshotShortcutModifier = Value
        End Set
    End Property

    Public Shared Property DelayedScreenshotDelayTime() As Integer
        Get
            Return mintDelayedScreenshotDelayTime
        End Get
        Set(ByVal Value As Integer)
            mintDelayedScreenshotDelayTime = Value
        End Set
    End Property

    Public Shared Property TextDefaultFontName() As String
        Get
            Return mstrTextDefaultFontName
        End Get
        Set(ByVal Value As String)
            mstrTextDefaultFontName = Value
        End Set
    End Property

    Public Shared Property TextDefaultSize() As Single
        Get
            Return msngTextDefaultSize
        End Get
        Set(ByVal Value As Single)
            msngTextDefaultSize = Value
        End Set
    End Property

    Public Shared Property TextDefaultStyle() As System.Drawing.FontStyle
        Get
            Return mintTextDefaultStyle
        End Get
        Set(ByVal Value As System.Drawing.FontStyle)
            mintTextDefaultStyle = Value
        End Set
    End Property

    ''' <summary>
    ''' Color is a structure, so the getter hands out a value, unlike ServerList, which hands out
    ''' the shared list.
    ''' </summary>
    Public Shared Property TextDefaultColor() As System.Drawing.Color
        Get
            Return mcolTextDefaultColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            mcolTextDefaultColor = Value
        End Set
    End Property

    Public Shared Property ShapeDefaultLineWidth() As Integer
        Get
            Return mintShapeDefaultLineWidth
        End Get
        Set(ByVal Value As Integer)
            mintShapeDefaultLineWidth = Value
        End Set
    End Property

    Public Shared Property ShapeDefaultColor() As System.Drawing.Color
        Get
            Return mcolShapeDefaultColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            mcolShapeDefaultColor = Value
        End Set
    End Property

    Public Shared Property ShapeDefaultLineStyle() As enumLineStyle
        Get
            Return mintShapeDefaultLineStyle
        End Get
        Set(ByVal Value As enumLineStyle)
            mintShapeDefaultLineStyle = Value
        End Set
    End Property

    Public Shared Property HighlightDefaultColor() As System.Drawing.Color
        Get
            Return mcolHighlightDefaultColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            mcolHighlightDefaultColor = Value
        End Set
    End Property

    Public Shared Property InvertedHighlightDefaultColor() As System.Drawing.Color
        Get
            Return mcolInvertedHighlightDefaultColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            mcolInvertedHighlightDefaultColor = Value
        End Set
    End Property

    Public Shared Property NoScreenshotDefaultBackColor() As System.Drawing.Color
        Get
            Return mcolNoScreenshotDefaultBackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            mcolNoScreenshotDefaultBackColor = Value
        End Set
    End Property

    Public Shared Property ImageDefaultBorderStyle() As enumLineStyle
        Get
            Return mintImageDefaultBorderStyle
        End Get
        Set(ByVal Value As enumLineStyle)
            mintImageDefaultBorderStyle = Value
        End Set
    End Property

    ' Update proxy server
    Public Shared Property CheckForUpdates() As Boolean
        Get
            Return mblnCheckForUpdates
        End Get
        Set(ByVal Value As Boolean)
            mblnCheckForUpdates = Value
        End Set
    End Property

    Public Shared Property UpdateUseProxy() As Boolean
        Get
            Return mblnUpdateUseProxy
        End Get
        Set(ByVal Value As Boolean)
            mblnUpdateUseProxy = Value
        End Set
    End Property

    Public Shared Property UpdateProxyAddress() As String
        Get
            Return mstrUpdateProxyAddress
        End Get
        Set(ByVal Value As String)
            mstrUpdateProxyAddress = Value
        End Set
    End Property

    Public Shared Property UpdateProxyPort() As Integer
        Get
            Return mintUpdateProxyPort
        End Get
        Set(ByVal Value As Integer)
            mintUpdateProxyPort = Value
        End Set
    End Property

    Public Shared Property UpdateUseProxyAuthentication() As Boolean
        Get
            Return mblnUpdateUseProxyAuthentication
        End Get
        Set(ByVal Value As Boolean)
            mblnUpdateUseProxyAuthentication = Value
        End Set
    End Property

    Public Shared Property UpdateProxyAuthenticationUser() As String
        Get
            Return mstrUpdateProxyAuthenticationUser
        End Get
        Set(ByVal Value As String)
            mstrUpdateProxyAuthenticationUser = Value
        End Set
    End Property

    ''' <summary>
    ''' Get returns the plain-text password, and encryption happens only inside SaveSettings.
    ''' Setting an already encrypted string here would have it encrypted a second time on save.
    ''' </summary>
    Public Shared Property UpdateProxyAuthenticationPassword() As String
        Get
            Return mstrUpdateProxyAuthenticationPassword
        End Get
        Set(ByVal Value As String)
            mstrUpdateProxyAuthenticationPassword = Value
        End Set
    End Property

    ' Misc.
    Public Shared Property PlayScreenshotSound() As Boolean
        Get
            Return mblnPlayScreenshotSound
        End Get
        Set(ByVal Value As Boolean)
            mblnPlayScreenshotSound = Value
        End Set
    End Property

    Public Shared Property ShowMouseCursor() As Boolean
        Get
            Return mblnShowMouseCursor
        End Get
        Set(ByVal Value As Boolean)
            mblnShowMouseCursor = Value
        End Set
    End Property

    'Server list
    Public Shared Property ServerList() As List(Of Rallalin.clsServer)
        Get
            ' The parentheses copy nothing; the caller gets the same List object that SaveSettings
            ' later walks.
            Return (mobjServerList)
        End Get
        Set(ByVal value As List(Of Rallalin.clsServer))
            ' Stores the reference given, so the caller and this class share one list from then
            ' on, and later changes to it by the caller are saved too.
            mobjServerList = value
        End Set
    End Property

    Public Shared Property NoServerMessageAtStart() As Boolean
        Get
            NoServerMessageAtStart = mblnNoServerMessageAtStart
        End Get
        Set(ByVal Value As Boolean)
            mblnNoServerMessageAtStart = Value
        End Set
    End Property

    ''' <summary>
    ''' Holds a server's Index value, not a position in ServerList, because SaveSettings matches it
    ''' against each server's Index. Saving does not change this field, so after a save the file and
    ''' memory can hold different numbers for the same server.
    ''' </summary>
    Public Shared Property SelectedServerIndex() As Integer
        Get
            Return mintSelectedServerIndex
        End Get
        Set(ByVal Value As Integer)
            mintSelectedServerIndex = Value
        End Set
    End Property

    Public Shared Property CustomCommandList() As System.Collections.ArrayList
        Get
            ' Returns the shared ArrayList itself, so commands added or removed through it are
            ' saved without assigning it back.
            Return mobjCustomCommandList
        End Get
        Set(ByVal Value As System.Collections.ArrayList)
            ' ArrayList is untyped, so this setter accepts a list holding anything; element types
            ' are only checked when SaveSettings casts them.
            mobjCustomCommandList = Value
        End Set
    End Property

#Region "Magnifier"

    Public Shared Property MagnifierStyle() As enumMagnifierStyle
        Get
            Return mintMagnifierStyle
        End Get
        Set(ByVal Value As enumMagnifierStyle)
            mintMagnifierStyle = Value
        End Set
    End Property

    Public Shared Property MagnifierShortcutKey() As System.Windows.Forms.Keys
        Get
            Return mintMagnifierShortcutKey
        End Get
        Set(ByVal Value As System.Windows.Forms.Keys)
            mintMagnifierShortcutKey = Value
        End Set
    End Property

    Public Shared Property MagnifierShortcutModifier() As enumModifiers
        Get
            Return mintMagnifierShortcutModifier
        End Get
        Set(ByVal Value As enumModifiers)
            mintMagnifierShortcutModifier = Value
        End Set
    End Property

    ''' <summary>
    ''' Plain Integer with no bounds checked here; SaveSettings writes it unchanged under
    ''' MagnifierSize.
    ''' </summary>
    Public Shared Property MagnifierSize() As Integer
        Get
            Return mintMagnifierSize
        End Get
        Set(ByVal Value As Integer)
            mintMagnifierSize = Value
        End Set
    End Property

    ''' <summary>
    ''' Plain Integer with no bounds checked here; SaveSettings writes it unchanged under
    ''' MagnifierZoomFactor.
    ''' </summary>
    Public Shared Property MagnifierZoomFactor() As Integer
        Get
            Return mintMagnifierZoomFactor
        End Get
        Set(ByVal Value As Integer)
            mintMagnifierZoomFactor = Value
        End Set
    End Property

#End Region

#Region "Print"

    ''' <summary>
    ''' SaveSettings writes the print settings as integers in the same order as these properties
    ''' appear.
    ''' </summary>
    Public Shared Property PrintPageAlignment() As enumPrintPageAlignment
        Get
            Return mintPrintPageAlignment
        End Get
        Set(ByVal Value As enumPrintPageAlignment)
            mintPrintPageAlignment = Value
        End Set
    End Property

    Public Shared Property PrintPosition() As enumPrintPosition
        Get
            Return mintPrintPosition
        End Get
        Set(ByVal Value As enumPrintPosition)
            mintPrintPosition = Value
        End Set
    End Property

    Public Shared Property PrintViewType() As enumPrintViewType
        Get
            Return mintPrintViewType
        End Get
        Set(ByVal Value As enumPrintViewType)
            mintPrintViewType = Value
        End Set
    End Property

    Public Shared Property PrintTextPosition() As enumPrintTextPosition
        Get
            Return mintPrintTextPosition
        End Get
        Set(ByVal Value As enumPrintTextPosition)
            mintPrintTextPosition = Value
        End Set
    End Property

    ''' <summary>
    ''' No unit is attached here. Each margin is saved as its own independent integer.
    ''' </summary>
    Public Shared Property PrintMarginLeft() As Integer
        Get
            Return mintPrintMarginLeft
        End Get
        Set(ByVal Value As Integer)
            mintPrintMarginLeft = Value
        End Set
    End Property

    Public Shared Property PrintMarginRight() As Integer
        Get
            Return mintPrintMarginRight
        End Get
        Set(ByVal Value As Integer)
            mintPrintMarginRight = Value
        End Set
    End Property

    Public Shared Property PrintMarginTop() As Integer
        Get
            Return mintPrintMarginTop
        End Get
        Set(ByVal Value As Integer)
            mintPrintMarginTop = Value
        End Set
    End Property

    Public Shared Property PrintMarginBottom() As Integer
        Get
            Return mintPrintMarginBottom
        End Get
        Set(ByVal Value As Integer)
            mintPrintMarginBottom = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' CommonApplicationData is shared by all users of the machine; on current Windows this is
    ''' usually C:\ProgramData\RallaLin. No trailing separator is added, so callers append their
    ''' own.
    ''' </summary>
    Public Shared ReadOnly Property AppDataPath() As String
        Get
            ' The path is rebuilt on every read, and nothing in this class creates the folder.
            Return System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\RallaLin"
        End Get
    End Property

    ''' <summary>
    ''' A single XML file holds every saved value, e.g. C:\ProgramData\RallaLin\Settings.xml.
    ''' </summary>
    Public Shared ReadOnly Property SettingsFile() As String
        Get
            ' Built on AppDataPath, so both move together if that folder changes.
            Return AppDataPath & "\Settings.xml"
        End Get
    End Property


#End Region

#Region "Methods"

    ''' <summary>
    ''' Builds every value in a fresh clsSettingsValues and calls Save only at the end, so an
    ''' exception on the way leaves Save uncalled. ServerList and CustomCommandList must not be
    ''' Nothing, or reading Count throws NullReferenceException. Nothing is caught here; errors
    ''' reach the caller.
    ''' </summary>
    Public Shared Sub SaveSettings()
        ' One clsSettingsValues collects every section and key. Within this method, the file is
        ' named only in the final Save call.
        Dim objSettings As New clsSettingsValues

        ' Section and key names form the file's layout, and any reader of Settings.xml must use
        ' the same spelling.
        objSettings.SetSetting("Settings", "LanguageID", mstrLanguageID)
        ' ClientID goes out as text, while most other values here go out as integers.
        objSettings.SetSetting("Settings", "ClientID", mguidClientID.ToString)

        ' Keys and modifiers are written as their integer enum values, so renumbering an enum
        ' member changes what a stored number stands for.
        objSettings.SetSetting("Settings", "ScreenshotShortcutKey", CInt(mintScreenshotShortcutKey))
        objSettings.SetSetting("Settings", "ScreenshotShortcutModifier", CInt(mintScreenshotShortcutModifier))
        ' The area and delayed shortcut pairs use the same two-key layout as the plain screenshot
        ' shortcut.
        objSettings.SetSetting("Settings", "AreaScreenshotShortcutKey", CInt(mintAreaScreenshotShortcutKey))
        objSettings.SetSetting("Settings", "AreaScreenshotShortcutModifier", CInt(mintAreaScreenshotShortcutModifier))
        objSettings.SetSetting("Settings", "DelayedScreenshotShortcutKey", CInt(mintDelayedScreenshotShortcutKey))
        objSettings.SetSetting("Settings", "DelayedScreenshotShortcutModifier", CInt(mintDelayedScreenshotShortcutModifier))
        ' Already an Integer, so no CInt is applied, unlike the enum values above.
        objSettings.SetSetting("Settings", "DelayedScreenshotDelayTime", mintDelayedScreenshotDelayTime)

        ' The key here is TextDefaultFontNamer, not the property's name. Anything reading
        ' Settings.xml must use this exact spelling to find the font name.
        objSettings.SetSetting("Settings", "TextDefaultFontNamer", mstrTextDefaultFontName)
        ' Passed as a Single, so a size such as 10.5 keeps its fraction instead of being rounded
        ' to an integer.
        objSettings.SetSetting("Settings", "TextDefaultSize", msngTextDefaultSize)
        ' FontStyle flags add up: Bold is 1, Italic 2, Underline 4 and Strikeout 8. Bold plus
        ' Underline is therefore saved as 5, and Regular as 0.
        objSettings.SetSetting("Settings", "TextDefaultStyle", CInt(mintTextDefaultStyle))
        ' Colors are stored as ToArgb integers with alpha included. Opaque red (A=255, R=255, G=0,
        ' B=0) is &HFFFF0000, which as an Integer is -65536.
        objSettings.SetSetting("Settings", "TextDefaultColor", CInt(mcolTextDefaultColor.ToArgb))

        objSettings.SetSetting("Settings", "ShapeDefaultLineWidth", mintShapeDefaultLineWidth)
        ' ToArgb already returns an Integer, so CInt leaves the value unchanged; the shape color
        ' is stored exactly like the text color.
        objSettings.SetSetting("Settings", "ShapeDefaultColor", CInt(mcolShapeDefaultColor.ToArgb))
        objSettings.SetSetting("Settings", "ShapeDefaultLineStyle", CInt(mintShapeDefaultLineStyle))

        ' Alpha is kept, so a half-transparent yellow (A=128, R=255, G=255, B=0) is &H80FFFF00,
        ' saved as -2130706688, and reading it back must preserve transparency.
        objSettings.SetSetting("Settings", "HighlightDefaultColor", CInt(mcolHighlightDefaultColor.ToArgb))
        objSettings.SetSetting("Settings", "InvertedHighlightDefaultColor", CInt(mcolInvertedHighlightDefaultColor.ToArgb))

        ' Saved the same way. A fully transparent color has alpha 0, so its integer is
        ' non-negative: transparent white, &H00FFFFFF, is 16777215.
        objSettings.SetSetting("Settings", "NoScreenshotDefaultBackColor", CInt(mcolNoScreenshotDefaultBackColor.ToArgb))

        ' Uses the same enumLineStyle numbering as ShapeDefaultLineStyle above.
        objSettings.SetSetting("Settings", "ImageDefaultBorderStyle", CInt(mintImageDefaultBorderStyle))

        objSettings.SetSetting("Settings", "CheckForUpdates", mblnCheckForUpdates)
        ' The proxy values are saved unconditionally, so the address, port and user name survive
        ' even while UpdateUseProxy is False.
        objSettings.SetSetting("Settings", "UpdateUseProxy", mblnUpdateUseProxy)
        objSettings.SetSetting("Settings", "UpdateProxyAddress", mstrUpdateProxyAddress)
        ' The port goes out as the Integer held, under its own key beside the address.
        objSettings.SetSetting("Settings", "UpdateProxyPort", mintUpdateProxyPort)
        objSettings.SetSetting("Settings", "UpdateUseProxyAuthentication", mblnUpdateUseProxyAuthentication)
        objSettings.SetSetting("Settings", "UpdateProxyAuthenticationUser", mstrUpdateProxyAuthenticationUser)
        ' Only the password is encrypted; address and user name are stored as typed.
        objSettings.SetSetting("Settings", "UpdateProxyAuthenticationPassword", clsHelper.Encrypt(mstrUpdateProxyAuthenticationPassword))

        ' Booleans reach SetSetting as Boolean values; how they are written as text is left to
        ' clsSettingsValues.
        objSettings.SetSetting("Settings", "PlayScreenshotSound", mblnPlayScreenshotSound)
        objSettings.SetSetting("Settings", "ShowMouseCursor", mblnShowMouseCursor)

        ' The magnifier style and shortcut are enum integers, matched by the plain Integer size
        ' and zoom that follow.
        objSettings.SetSetting("Settings", "MagnifierStyle", CInt(mintMagnifierStyle))
        objSettings.SetSetting("Settings", "MagnifierShortcutKey", CInt(mintMagnifierShortcutKey))
        objSettings.SetSetting("Settings", "MagnifierShortcutModifier", CInt(mintMagnifierShortcutModifier))
        objSettings.SetSetting("Settings", "MagnifierSize", mintMagnifierSize)
        objSettings.SetSetting("Settings", "MagnifierZoomFactor", mintMagnifierZoomFactor)

        ' Print layout choices are saved as the integer values of their enums, so renumbering
        ' those enums changes what stored values mean.
        objSettings.SetSetting("Settings", "PrintPageAlignment", CInt(mintPrintPageAlignment))
        objSettings.SetSetting("Settings", "PrintPosition", CInt(mintPrintPosition))
        objSettings.SetSetting("Settings", "PrintViewType", CInt(mintPrintViewType))
        objSettings.SetSetting("Settings", "PrintTextPosition", CInt(mintPrintTextPosition))
        ' Margins are written as the Integers held, one key per side.
        objSettings.SetSetting("Settings", "PrintMarginLeft", mintPrintMarginLeft)
        objSettings.SetSetting("Settings", "PrintMarginRight", mintPrintMarginRight)
        objSettings.SetSetting("Settings", "PrintMarginTop", mintPrintMarginTop)
        objSettings.SetSetting("Settings", "PrintMarginBottom", mintPrintMarginBottom)

        ' The count comes from the list as held; the loop below writes one entry per server.
        objSettings.SetSetting("Settings", "ServerCount", mobjServerList.Count)
        ' Servers are ordered by their Index. SortedList.Add throws ArgumentException on a
        ' repeated key, so two servers with the same Index abort the save before Save is reached.
        Dim objServerList As New SortedList
        ' Each server is keyed by its Index. The SortedList keeps its keys in ascending order,
        ' which is the order the next loop reads them back.
        For Each objServer As clsServer In mobjServerList
            objServerList.Add(objServer.Index, objServer)
        Next
        ' Entries are renumbered from 1 in sorted order, whatever their stored Index. Servers with
        ' Index 3, 7 and 10 are saved as 1, 2 and 3.
        Dim intServerIndex As Integer = 1
        ' Stays 0 when no server's Index equals mintSelectedServerIndex, and 0 is never a
        ' renumbered position because numbering starts at 1. With Indexes 3, 7 and 10 and a
        ' selected Index of 7, it becomes 2.
        Dim intSelectedServerIndex As Integer = 0
        ' SortedList.Values enumerates in key order, so servers are visited lowest Index first.
        For Each objServer As clsServer In objServerList.Values
            ' Captures the new position before the counter moves on, so the saved selection
            ' follows the renumbering.
            If objServer.Index = mintSelectedServerIndex Then intSelectedServerIndex = intServerIndex
            ' Each server type's factory writes that server's own fields under the given position.
            clsServerFactoryLoader.GetFactory(objServer.ServerType).SaveServer(objSettings, intServerIndex, objServer)
            ' After the loop the counter is one past the last position, for example 4 for three
            ' servers.
            intServerIndex += 1
        Next

        ' Written after the server entries, using the in-memory flag unchanged.
        objSettings.SetSetting("Settings", "NoServerMessageAtStart", mblnNoServerMessageAtStart)
        ' Saves the renumbered position found above, not the in-memory Index, so it points into
        ' the saved numbering of 1 to ServerCount.
        objSettings.SetSetting("Settings", "SelectedServerIndex", intSelectedServerIndex)

        ' Custom commands follow the same scheme. They are sorted by Index, and a repeated Index
        ' throws ArgumentException. They are then written to sections CustomCommand_1 through
        ' CustomCommand_N.
        objSettings.SetSetting("Settings", "CustomCommandCount", mobjCustomCommandList.Count)
        ' A separate SortedList keyed by each command's Index, built the same way as the one for
        ' servers.
        Dim objComandList As New SortedList
        For Each objCustomCommand As clsCustomCommand In mobjCustomCommandList
            objComandList.Add(objCustomCommand.Index, objCustomCommand)
        Next
        ' Numbering restarts at 1 for commands and is independent of the server counter.
        Dim intCommandIndex As Integer = 1
        For Each objCustomCommand As clsCustomCommand In objComandList.Values
            ' Concatenating the Integer builds the section name, for example CustomCommand_2 for
            ' the second command in Index order. CustomCommandCount tells a reader how many such
            ' sections to expect.
            objSettings.SetSetting("CustomCommand_" & intCommandIndex, "Name", objCustomCommand.CommandName)
            ' Name and URL are written as held, with no encoding or check here.
            objSettings.SetSetting("CustomCommand_" & intCommandIndex, "URL", objCustomCommand.URL)
            ' Every command needs a Shortcut object; Nothing here throws NullReferenceException.
            ' Key and modifier are stored as integers.
            objSettings.SetSetting("CustomCommand_" & intCommandIndex, "ShortcutKey", CInt(objCustomCommand.Shortcut.Key))
            objSettings.SetSetting("CustomCommand_" & intCommandIndex, "ShortcutModifier", CInt(objCustomCommand.Shortcut.Modifier))
            ' Moves on to the next section number, so gaps between stored Index values never
            ' become gaps between section numbers.
            intCommandIndex += 1
        Next

        ' Writes everything collected above to SettingsFile in one call; any exception it raises
        ' goes straight to the caller.
        objSettings.Save(SettingsFile)
    End Sub

#End Region

End Class
