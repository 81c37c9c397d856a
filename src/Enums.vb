' Namespace-level enumerations shared by the editor, the settings, the hotkeys, the magnifier and
' the print dialog.

''' <summary>
''' Current tool of the canvas. None selects, moves and resizes elements; every other mode creates
''' the matching element with the mouse.
''' </summary>
Public Enum enumEditMode
    None
    Rectangle
    Elipse
    Line
    Arrow
    Text
    Pen
    Image
    Highlight
    HighlightReverse
    Crop
End Enum

''' <summary>
''' What a drag on an element does, chosen by the element's BeginMove from the grabbed point.
''' </summary>
Public Enum enumMoveMode
    None
    Move
    ResizeTopLeft
    ResizeTopRight
    ResizeBottomLeft
    ResizeBottomRight
End Enum

''' <summary>
''' Line style of shapes and image borders. None is used only for images (no border).
''' </summary>
Public Enum enumLineStyle
    Solid = 0
    Dash
    Dot
    DashDot
    DashDotDot
    None
End Enum

'Print settings (stored as integers in the settings file)
Public Enum enumPrintPageAlignment
    NotLandscape = 0
    Landscape = 1
End Enum

Public Enum enumPrintPosition
    LeftTop = 0
    Center = 1
End Enum

Public Enum enumPrintViewType
    Original = 0
    FitToPage = 1
End Enum

Public Enum enumPrintTextPosition
    Top = 0
    Bottom = 1
End Enum

''' <summary>
''' Hotkey modifiers, with the values of the Win32 MOD_* flags passed to RegisterHotKey.
''' </summary>
<Flags()> _
Public Enum enumModifiers
    None = 0
    Alt = 1
    Control = 2
    Shift = 4
    Win = 8
End Enum

''' <summary>
''' Magnifier shape. Settings offers RoundGlass and Rectangle, the magnifier draws Round and
''' Square; each pair shares one value, so the chosen style is the one shown.
''' </summary>
Public Enum enumMagnifierStyle
    Round = 0
    RoundGlass = 0
    Square = 1
    Rectangle = 1
End Enum

''' <summary>
''' Image format of the mail client's attachment, stored as the integer FileType of the server;
''' the names are shown in its edit dialog and grid.
''' </summary>
Public Enum enumMailClientFileType
    PNG = 1
    JPEG = 2
End Enum
