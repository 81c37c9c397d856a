' Captures screen pixels into bitmaps with Graphics.CopyFromScreen: a single screen, every screen
' separately, the union of all screens, the topmost visible titled window, or one pixel. Window
' and multi-screen captures also record the mouse cursor as a clsCursorInfo. Its point is the
' cursor image's top-left corner, shifted into the captured image's own coordinates. The window
' path runs CaptureActiveWindow through GetNextWinwow and IsWinwow to pick a handle and
' IsMinimized to reject it, then calls GetCursorInfo and GetWindowImage. Most public methods pass
' exceptions to clsGEH.ErrorHandler and return Nothing, so callers must check for Nothing.
Imports System.Runtime.InteropServices


Partial Public Class clsScreenCapture

    ''' <summary>
    ''' Win32 declarations; sequential layout makes the marshaller pass fields in the order the
    ''' native API expects.
    ''' </summary>
    Private Class User32
        ''' <summary>
        ''' Edges in screen pixels; Right and Bottom lie just past the last column and row, so Right
        ''' minus Left is the width.
        ''' </summary>
        <StructLayout(LayoutKind.Sequential)> Public Structure RECT
            Public Left, Top, Right, Bottom As Integer
        End Structure
        ''' <summary>
        ''' Filled by GetCursorInfo; ptScreenPos is the pointer's hotspot position in screen
        ''' coordinates.
        ''' </summary>
        <StructLayout(LayoutKind.Sequential)> Public Structure CURSORINFO
            Public cbSize As Int32
            Public flags As Int32
            Public hCursor As IntPtr
            Public ptScreenPos As Point
        End Structure
        ''' <summary>
        ''' Filled by GetIconInfo; that call creates the two bitmaps, and the caller must delete
        ''' them with DeleteObject.
        ''' </summary>
        <StructLayout(LayoutKind.Sequential)> Public Structure ICONINFO
            Public fIcon As Boolean
            Public xHotspot As Int32
            Public yHotspot As Int32
            Public hbmMask As IntPtr
            Public hbmColor As IntPtr
        End Structure
        Public Const CURSOR_SHOWING As Int32 = &H1
        Public Declare Function GetWindowRect Lib "user32.dll" (ByVal hwnd As IntPtr, ByRef lpRect As RECT) As Integer
        Public Declare Function GetWindow Lib "user32" (ByVal hwnd As IntPtr, ByVal wCmd As Integer) As IntPtr
        Public Declare Function GetWindowLong Lib "user32" Alias "GetWindowLongA" (ByVal hWnd As IntPtr, ByVal wIndx As Integer) As Integer
        Public Declare Function GetWindowTextLength Lib "user32" Alias "GetWindowTextLengthA" (ByVal hWnd As IntPtr) As Integer
        Public Declare Function GetWindowText Lib "user32" Alias "GetWindowTextA" (ByVal hWnd As IntPtr, ByVal lpString As String, ByVal cch As Integer) As Integer
        Public Declare Function GetIconInfo Lib "user32.dll" (ByVal hIcon As IntPtr, ByRef piconinfo As ICONINFO) As Boolean
        Public Declare Function GetCursorInfo Lib "user32.dll" (ByRef ci As CURSORINFO) As Boolean
        Public Declare Function CopyIcon Lib "user32.dll" (ByVal hIcon As IntPtr) As IntPtr
        Public Declare Function DestroyIcon Lib "user32.dll" (ByVal hIcon As IntPtr) As Boolean
        Public Declare Function DeleteObject Lib "gdi32.dll" (ByVal hDc As IntPtr) As IntPtr
    End Class

    ''' <summary>
    ''' Holds a cursor picture and the point to draw it at; Dispose disposes the image, so an image
    ''' shared between instances is disposed for all of them.
    ''' </summary>
    Public Class clsCursorInfo
        Implements IDisposable

        Private mobjPoint As Point
        Private mobjImage As Image

        Public ReadOnly Property Point() As Point
            Get
                Return mobjPoint
            End Get
        End Property

        Public ReadOnly Property Image() As Image
            Get
                Return mobjImage
            End Get
        End Property

        Public Sub New(ByVal objPoint As Point, ByVal objImage As Image)
            mobjPoint = objPoint
            mobjImage = objImage
        End Sub

        Public Sub Dispose() Implements System.IDisposable.Dispose
            If IsNothing(mobjImage) = False Then
                mobjImage.Dispose()
                mobjImage = Nothing
            End If
        End Sub

    End Class

    ''' <summary>
    ''' Holds a captured image and an optional cursor; Dispose releases both, including a cursor
    ''' image that other screenshots may share.
    ''' </summary>
    Public Class clsScreenshot
        Implements IDisposable

        Private mobjImage As Image
        Private mobjCursorInfo As clsCursorInfo

        Public ReadOnly Property Image() As Image
            Get
                Return mobjImage
            End Get
        End Property

        Public ReadOnly Property CursorInfo() As clsCursorInfo
            Get
                Return mobjCursorInfo
            End Get
        End Property

        Public Sub New(ByVal objImage As Image, ByVal objCursorInfo As clsCursorInfo)
            mobjImage = objImage
            mobjCursorInfo = objCursorInfo
        End Sub

        Public Sub Dispose() Implements System.IDisposable.Dispose
            If IsNothing(mobjImage) = False Then
                mobjImage.Dispose()
                mobjImage = Nothing
            End If
            If IsNothing(mobjCursorInfo) = False Then
                mobjCursorInfo.Dispose()
                mobjCursorInfo = Nothing
            End If

        End Sub

    End Class

    ''' <summary>
    ''' Returns Nothing when no suitable window is found, when the window is minimized, or on error;
    ''' the cursor part is Nothing when the cursor is hidden or cannot be read.
    ''' </summary>
    Public Shared Function CaptureActiveWindow(ByVal objMyHandle As IntPtr) As clsScreenshot
        Try

            Dim objHandle As IntPtr = GetNextWinwow(objMyHandle)

            If IsNothing(objHandle) = False AndAlso objHandle.ToInt32 <> 0 Then

                If IsMinimized(objHandle) = False Then

                    Dim objWindowPoint As Point
                    Dim objCursorInfo As clsCursorInfo = GetCursorInfo()
                    ' objWindowPoint is filled ByRef with the window's top-left corner, which the
                    ' cursor shift below needs.
                    Dim objImage As Image = GetWindowImage(objHandle, objWindowPoint)

                    If IsNothing(objCursorInfo) Then
                        Return New clsScreenshot(objImage, Nothing)
                    End If

                    ' Moves the cursor from screen to window coordinates: a cursor image at
                    ' (500,300) in a window at (100,50) lands at (400,250). The result can be
                    ' negative or past the image when the cursor is outside the window.
                    Dim objPoint As New Point(objCursorInfo.Point.X - objWindowPoint.X, objCursorInfo.Point.Y - objWindowPoint.Y)

                    ' The new clsCursorInfo takes over the cursor image; the one from
                    ' GetCursorInfo is dropped without disposal, so the image stays alive.
                    Return New clsScreenshot(objImage, New clsCursorInfo(objPoint, objCursorInfo.Image))

                Else

                    Return Nothing

                End If

            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
            Return Nothing
        End Try
    End Function

    Public Shared Function GetAllScreensImages() As List(Of clsScreenshot)
        Try

            Dim objList As New List(Of clsScreenshot)

            Dim objCursorInfo As clsCursorInfo = GetCursorInfo()

            ' Every screenshot shares the same cursor image, so disposing one screenshot disposes
            ' the cursor image for all of them. The cursor point is moved from virtual-screen
            ' coordinates into each screen's own.
            For Each objScreen As Screen In Screen.AllScreens
                Dim objScreenCursorInfo As clsCursorInfo = Nothing
                ' Example: a cursor at (2000,100) on a screen whose bounds start at (1920,0) gives
                ' (80,100); on a screen at (0,0) the same cursor gives (2000,100), outside that
                ' image.
                If Not IsNothing(objCursorInfo) Then objScreenCursorInfo = New clsCursorInfo(objCursorInfo.Point - New Size(objScreen.Bounds.Location), objCursorInfo.Image)
                objList.Add(New clsScreenshot(GetScreenImage(objScreen), objScreenCursorInfo))
            Next

            Return objList

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Captures the union of all screens as one image. objBounds receives that union in
    ''' virtual-screen coordinates, so its Location is the image's top-left corner on screen.
    ''' </summary>
    Public Shared Function GetAllScreenImage(ByRef objBounds As Rectangle) As Image
        Try
            ' Seeding with the first screen, not an empty rectangle, keeps the union from taking
            ' in the origin when no screen covers it.
            objBounds = Screen.AllScreens(0).Bounds
            For Each objScreen As Screen In Screen.AllScreens
                ' Example: a 1920x1080 screen at (0,0) and a 1280x1024 screen at (-1280,0) unite
                ' to (-1280,0,3200,1080), so the copy starts at x=-1280.
                objBounds = Rectangle.Union(objBounds, objScreen.Bounds)
            Next

            Return GetScreenImage(objBounds.Location, objBounds.Size)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
            Return Nothing
        End Try
    End Function

    Public Shared Function GetScreenImage(ByVal objScreen As Screen) As Image
        Try
            Return GetScreenImage(objScreen.Bounds.Location, objScreen.Bounds.Size)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
            Return Nothing
        End Try
    End Function

    Public Shared Function GetScreenImage(ByVal objStartPoint As Point, ByVal objSize As Size) As Image
        Try

            ' A zero or negative size makes the Bitmap constructor throw, which ends in the Catch
            ' and returns Nothing.
            Dim objBitmap As New Bitmap(objSize.Width, objSize.Height)

            Using objGraphic As Graphics = Graphics.FromImage(objBitmap)
                ' Copies the screen rectangle starting at objStartPoint to the bitmap's origin;
                ' the bitmap is returned undisposed, so the caller owns it.
                objGraphic.CopyFromScreen(objStartPoint, Point.Empty, objSize)
            End Using

            Return objBitmap

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Reads one screen pixel through a 1x1 bitmap; unlike the other public methods it has no Try,
    ''' so errors reach the caller.
    ''' </summary>
    Public Shared Function GetScreenPixelColor(ByVal objPoint As Point) As Color

        Using objImage As New Bitmap(1, 1)

            Using objGraphic As Graphics = Graphics.FromImage(objImage)
                objGraphic.CopyFromScreen(objPoint, Point.Empty, objImage.Size)
                Return objImage.GetPixel(0, 0)
            End Using

        End Using
    End Function

    ''' <summary>
    ''' Copies the window's screen rectangle; objTopLeft receives its top-left corner in screen
    ''' coordinates. Errors reach the caller.
    ''' </summary>
    Private Shared Function GetWindowImage(ByVal objHandle As IntPtr, ByRef objTopLeft As Point) As Image
        Dim objRect As New User32.RECT
        User32.GetWindowRect(objHandle, objRect)

        objTopLeft = New Point(objRect.Left, objRect.Top)
        ' Size comes from the window's edges, e.g. Left 100 and Right 900 give 800 pixels;
        ' anything covering the window on screen is copied too, since screen pixels are read.
        Return GetScreenImage(objTopLeft, New Size(objRect.Right - objRect.Left, objRect.Bottom - objRect.Top))
    End Function

    Private Shared Function GetNextWinwow(ByVal objMyHandle As IntPtr) As IntPtr
        Try

            Dim objNewHandle As IntPtr
            ' Command 0 (GW_HWNDFIRST) gives the highest window in z-order at objMyHandle's level,
            ' so the scan starts from the top, not from the caller's window.
            objNewHandle = User32.GetWindow(objMyHandle, 0)
            While True

                If IsWinwow(objNewHandle) = True Then
                    Return objNewHandle
                End If

                ' Command 2 (GW_HWNDNEXT) steps to the next lower window; a zero handle ends the
                ' scan, and the function then returns the default, a zero IntPtr, which the caller
                ' tests for.
                objNewHandle = User32.GetWindow(objNewHandle, 2)

                If objNewHandle.ToInt32 = 0 Then
                    Exit While
                End If

            End While

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Function

    Private Shared Function IsWinwow(ByVal objHandle As IntPtr) As Boolean
        Try

            Const GWL_STYLE As Integer = (-16)
            Const WS_VISIBLE As Integer = &H10000000
            Const WS_CAPTION As Integer = &HC00000

            Dim strTitle As String
            Dim intStyle As Integer

            intStyle = User32.GetWindowLong(objHandle, GWL_STYLE)
            ' Keeps only the visible and caption bits; the test below requires all of them, so a
            ' visible window without a full caption fails.
            intStyle = intStyle And (WS_VISIBLE Or WS_CAPTION)

            ' One extra character is reserved for the terminating null, and Left drops it again: a
            ' 7-character title uses an 8-character buffer trimmed back to 7.
            Dim intLength As Integer = User32.GetWindowTextLength(objHandle) + 1
            strTitle = Space(intLength)
            User32.GetWindowText(objHandle, strTitle, intLength)
            strTitle = Left(strTitle, Len(strTitle) - 1)

            ' Windows with an empty title are rejected even when they are visible and captioned.
            If strTitle <> "" AndAlso intStyle = (WS_VISIBLE Or WS_CAPTION) Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Function

    Private Shared Function IsMinimized(ByVal objHandle As IntPtr) As Boolean
        Try

            Const GWL_STYLE As Integer = (-16)
            Const WS_MINIMIZE As Int32 = &H20000000

            Dim intStyle As Integer
            intStyle = User32.GetWindowLong(objHandle, GWL_STYLE)
            ' True only when the minimize bit is set; on an exception the function returns False,
            ' so the capture goes ahead.
            Return (intStyle And WS_MINIMIZE) = WS_MINIMIZE

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Function

    Private Shared Function GetCursorInfo() As clsCursorInfo
        Try
            Dim objCursorInfo As New User32.CURSORINFO
            ' Win32 requires cbSize to hold the structure's size before the call.
            objCursorInfo.cbSize = Marshal.SizeOf(objCursorInfo)
            If User32.GetCursorInfo(objCursorInfo) = True Then
                ' An image is produced only when flags exactly equals CURSOR_SHOWING; any other
                ' value returns Nothing.
                If objCursorInfo.flags = User32.CURSOR_SHOWING Then

                    ' Working on a copy lets the handle be destroyed afterwards without touching
                    ' the live system cursor.
                    Dim objHandle As IntPtr = User32.CopyIcon(objCursorInfo.hCursor)
                    Dim objIconInfo As New User32.ICONINFO

                    If User32.GetIconInfo(objHandle, objIconInfo) = True Then

                        ' Subtracting the hotspot gives the image's top-left corner: a pointer at
                        ' (500,300) with hotspot (10,5) draws from (490,295).
                        Dim intPosX As Int32 = objCursorInfo.ptScreenPos.X - objIconInfo.xHotspot
                        Dim intPosY As Int32 = objCursorInfo.ptScreenPos.Y - objIconInfo.yHotspot
                        Dim objImage As Image

                        Using objIcon As Icon = Icon.FromHandle(objHandle)
                            ' ToBitmap makes a separate bitmap, so it survives disposing the Icon
                            ' and destroying the handle below.
                            objImage = objIcon.ToBitmap
                        End Using
                        ' These bitmaps were created by GetIconInfo and are deleted here, since
                        ' nothing else frees them.
                        User32.DeleteObject(objIconInfo.hbmMask)
                        User32.DeleteObject(objIconInfo.hbmColor)
                        User32.DestroyIcon(objHandle)

                        Dim objPoint As New Point(intPosX, intPosY)
                        Return New clsCursorInfo(objPoint, objImage)

                    End If
                    ' Reached only when GetIconInfo fails; the copied handle is still destroyed so
                    ' it does not leak.
                    User32.DestroyIcon(objHandle)

                End If
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Function

End Class
