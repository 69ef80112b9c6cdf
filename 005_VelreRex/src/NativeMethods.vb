'Este módulo contiene todos los Declares de la gdi32.dll y de la user32.dll
Module NativeMethods

#Region "Constantes"

    ''' <summary>
    ''' Each constant's value is the number its name spells, and several names repeat a value: 16
    ''' appears as Sixteen, SixteenAlt, Sixteen2, Sixteen3 and SixteenA. Each is a separate
    ''' constant, so editing one leaves the others unchanged.
    ''' </summary>
    Public Const MinusOne As Integer = -1
    Public Const Sixteen As Integer = 16
    Public Const SixtyFour As Integer = 64
    Public Const Zero As Integer = 0
    Public Const One As Integer = 1
    Public Const Two As Integer = 2
    Public Const Three As Integer = 3
    Public Const Four2 As Integer = 4
    Public Const Five2 As Integer = 5
    Public Const Six2 As Integer = 6
    Public Const Seven As Integer = 7
    Public Const Eight3 As Integer = 8
    Public Const Fifteen As Integer = 15
    Public Const Thirteen As Integer = 13
    Public Const SixteenAlt As Integer = 16
    Public Const SevenAlt As Integer = 7
    Public Const ThirtyTwo As Integer = 32
    ''' <summary>
    ''' Equals 0x00CC0020, the GDI SRCCOPY raster operation for BitBlt, which copies source pixels
    ''' straight to the destination.
    ''' </summary>
    Public Const SrcCopyRop As Integer = 13369376
    ''' <summary>
    ''' Equals 0x008800C6, the GDI SRCAND raster operation, which ANDs source and destination bits;
    ''' a black source pixel (0) turns the destination black, while a white one (all bits set)
    ''' leaves it unchanged.
    ''' </summary>
    Public Const SrcAndRop As Integer = 8913094
    Public Const OneAlt As Integer = 1
    Public Const TwoAlt As Integer = 2
    Public Const TwoAltB As Integer = 2
    Public Const TwentyFour As Integer = 24
    Public Const Eight2 As Integer = 8
    Public Const Six3 As Integer = 6
    Public Const ZeroAlt As Integer = 0
    Public Const ThirtyOne As Integer = 31
    Public Const ZeroB As Integer = 0
    Public Const TwoB As Integer = 2
    Public Const ZeroC As Integer = 0
    Public Const OneB As Integer = 1
    Public Const Four As Integer = 4
    Public Const OneC As Integer = 1
    Public Const TwoC As Integer = 2
    Public Const ZeroD As Integer = 0
    Public Const OneD As Integer = 1
    Public Const TwoD As Integer = 2
    Public Const ThreeB As Integer = 3
    Public Const FourB As Integer = 4
    Public Const Five As Integer = 5
    Public Const FiveB As Integer = 5
    Public Const Six As Integer = 6
    Public Const Seven2 As Integer = 7
    Public Const Eight As Integer = 8
    Public Const Ten As Integer = 10
    Public Const Eleven As Integer = 11
    Public Const Twelve As Integer = 12
    Public Const Thirteen2 As Integer = 13
    Public Const Fourteen As Integer = 14
    Public Const Fifteen2 As Integer = 15
    Public Const Sixteen2 As Integer = 16
    Public Const Sixteen3 As Integer = 16
    Public Const ThirtyTwo2 As Integer = 32
    Public Const SixtyFour2 As Integer = 64
    Public Const ZeroE As Integer = 0
    Public Const OneE As Integer = 1
    Public Const OneF As Integer = 1
    Public Const TwoE As Integer = 2
    Public Const ThreeC As Integer = 3
    Public Const FourC As Integer = 4
    Public Const FiveC As Integer = 5
    Public Const SixB As Integer = 6
    Public Const SevenB As Integer = 7
    Public Const EightB As Integer = 8
    Public Const ZeroF As Integer = 0
    Public Const OneG As Integer = 1
    Public Const TwoF As Integer = 2
    Public Const ThreeD As Integer = 3
    Public Const FourD As Integer = 4
    Public Const FiveD As Integer = 5
    Public Const SixC As Integer = 6
    Public Const SevenC As Integer = 7
    Public Const EightC As Integer = 8
    Public Const NineA As Integer = 9
    Public Const TenA As Integer = 10
    Public Const ElevenA As Integer = 11
    Public Const TwelveA As Integer = 12
    Public Const ThirteenA As Integer = 13
    Public Const FourteenA As Integer = 14
    Public Const FifteenA As Integer = 15
    Public Const SixteenA As Integer = 16
    Public Const SeventeenA As Integer = 17
    Public Const EighteenA As Integer = 18
    Public Const NineteenA As Integer = 19
    Public Const Twenty As Integer = 20
    Public Const TwentyOne As Integer = 21
    Public Const TwentyTwo As Integer = 22
    Public Const TwentyThree As Integer = 23
    Public Const TwentyFour2 As Integer = 24
    Public Const TwentyFive As Integer = 25
    Public Const TwoG As Integer = 2
    Public Const ThreeE As Integer = 3
    Public Const FiveE As Integer = 5
    Public Const SevenD As Integer = 7
    Public Const FourE As Integer = 4
    Public Const EightD As Integer = 8
    Public Const NineB As Integer = 9

#End Region

#Region "Gdi32"

    'Mapping
    Declare Function SetWindowExtEx Lib "gdi32" _
    (ByVal hdc As Int32, _
    ByVal nX As Int32, _
    ByVal nY As Int32, _
    ByVal lpSize As Int32) As Int32
    ''' <summary>
    ''' Window and viewport extents take effect only under the isotropic or anisotropic map modes,
    ''' so SetMapMode must run first; the last argument of each call is the address for the old
    ''' value, and passing 0 skips returning it.
    ''' </summary>
    Declare Function SetWindowOrgEx Lib "gdi32" _
    (ByVal hdc As Int32, _
    ByVal nX As Int32, _
    ByVal nY As Int32, _
    ByVal lpPoint As Int32) As Int32
    ''' <summary>
    ''' Viewport extent divided by window extent gives the scale: a window extent of 1000 with a
    ''' viewport extent of 500 maps logical 200 to device 100.
    ''' </summary>
    Declare Function SetViewportExtEx Lib "gdi32" _
    (ByVal hdc As Int32, _
    ByVal nX As Int32, _
    ByVal nY As Int32, _
    ByVal lpSize As Int32) As Int32
    ''' <summary>
    ''' Device coordinate = (logical - window origin) * scale + viewport origin; with window origin
    ''' 100, scale 0.5 and viewport origin 10, logical 300 lands at device 110.
    ''' </summary>
    Declare Function SetViewportOrgEx Lib "gdi32" _
    (ByVal hdc As Int32, _
    ByVal nX As Int32, _
    ByVal nY As Int32, _
    ByVal lpPoint As Int32) As Int32

    'BitBlt
    Declare Function BitBlt Lib "gdi32" _
    (ByVal hDestDC As Int32, _
    ByVal X As Int32, _
    ByVal Y As Int32, _
    ByVal nWidth As Int32, _
    ByVal nHeight As Int32, _
    ByVal hSrcDC As Int32, _
    ByVal xSrc As Int32, _
    ByVal ySrc As Int32, _
    ByVal dwRop As Int32) As Int32

    'Objects and DCs
    Declare Function SelectObject Lib "gdi32" _
    (ByVal hdc As Int32, _
    ByVal hObject As Int32) As Int32
    ''' <summary>
    ''' An object should be swapped out of its DC, by selecting back the handle SelectObject
    ''' returned, before it is deleted here; objects from GetStockObject are not deleted.
    ''' </summary>
    Declare Function DeleteObject Lib "gdi32" _
    (ByVal hObject As Int32) As Int32
    ''' <summary>
    ''' Frees DCs made by CreateCompatibleDC; a DC obtained from GetDC is released by a different
    ''' call, not by DeleteDC.
    ''' </summary>
    Declare Function DeleteDC Lib "gdi32" _
    (ByVal hdc As Int32) As Int32
    ''' <summary>
    ''' A new memory DC holds only a 1x1 monochrome bitmap, so a bitmap or DIB section must be
    ''' selected into it before drawing gives useful output.
    ''' </summary>
    Declare Function CreateCompatibleDC Lib "gdi32" _
    (ByVal hdc As Int32) As Int32
    ''' <summary>
    ''' Size and pixel format come from pBitmapInfo, passed by reference so GDI reads the header in
    ''' place; the returned bitmap handle is freed with DeleteObject once it is no longer selected.
    ''' </summary>
    Declare Function CreateDIBSection Lib "gdi32" _
    (ByVal hdc As Int32, _
    ByRef pBitmapInfo As BitmapInfo, _
    ByVal un As Int32, _
    ByVal lplpVoid As Int32, _
    ByVal handle As Int32, _
    ByVal dw As Int32) As Int32

    'Background
    Declare Function SetBkMode Lib "gdi32" _
    (ByVal hdc As Int32, _
    ByVal nBkMode As Int32) As Int32
    ''' <summary>
    ''' The background colour fills text cells, hatch gaps and styled pen gaps only while SetBkMode
    ''' is set to opaque.
    ''' </summary>
    Declare Function SetBkColor Lib "gdi32" _
    (ByVal hdc As Int32, _
    ByVal crColor As Int32) As Int32

    'Pens and brushes
    Declare Function CreatePen Lib "gdi32" _
    (ByVal nPenStyle As Int32, _
    ByVal nWidth As Int32, _
    ByVal crColor As Int32) As Int32
    ''' <summary>
    ''' Colours are COLORREF values laid out as 0x00BBGGRR, so pure red is 255 and pure blue is
    ''' 16711680; each returned pen or brush is selected into a DC and later deleted.
    ''' </summary>
    Declare Function CreateSolidBrush Lib "gdi32" _
    (ByVal crColor As Int32) As Int32
    ''' <summary>
    ''' Sets how pen and brush pixels mix with the destination; this is separate from the dwRop code
    ''' passed to BitBlt.
    ''' </summary>
    Declare Function SetROP2 Lib "gdi32" _
    (ByVal hdc As Int32, _
    ByVal nDrawMode As Int32) As Int32

    'MoveTo
    Declare Function MoveToEx Lib "gdi32" _
    (ByVal hdc As Int32, _
    ByVal X As Int32, _
    ByVal Y As Int32, _
    ByRef lpPoint As NativePoint) As Int32

    'lineTo
    Declare Function LineTo Lib "gdi32" _
    (ByVal hdc As Int32, _
    ByVal X As Int32, _
    ByVal Y As Int32) As Int32

    'Rectangle
    Declare Function Rectangle Lib "gdi32" _
    (ByVal hdc As Int32, _
    ByVal X1 As Int32, _
    ByVal Y1 As Int32, _
    ByVal X2 As Int32, _
    ByVal Y2 As Int32) As Int32

    'Polyline
    Declare Function Polyline Lib "gdi32" _
    (ByVal hdc As Int32, _
    ByRef lpPoint As Point, _
    ByVal nCount As Int32) As Int32

    'Ellipse
    Declare Function Ellipse Lib "gdi32" _
    (ByVal hdc As Int32, _
    ByVal X1 As Int32, _
    ByVal Y1 As Int32, _
    ByVal X2 As Int32, _
    ByVal Y2 As Int32) As Int32

    'Polygon
    Declare Function Polygon Lib "gdi32" (ByVal HDC As Int32, _
    ByRef POINTAPI As Point, _
    ByVal nCount As Int32) As Int32

    'loadMetaFile
    Declare Function DeleteMetaFile Lib "gdi32" _
    (ByVal hMetafile As Int32) As Int32
    ''' <summary>
    ''' The file name is sent as ANSI text, because Declare without Auto marshals String that way;
    ''' the call returns a handle to the copy, which also has to be deleted.
    ''' </summary>
    Declare Function CopyMetaFileA Lib "gdi32" _
    (ByVal hMetaFileSrc As Int32, _
    ByVal lpszFile As String) As Int32
    ''' <summary>
    ''' Works on enhanced metafile handles, which are a different kind from those DeleteMetaFile
    ''' accepts.
    ''' </summary>
    Declare Function CopyEnhMetaFileA Lib "gdi32" _
    (ByVal hEnhMetaFile As Int32, _
    ByVal lpszFileName As String) As Int32

    'MeasureText
    Declare Function GetTextExtentPointA Lib "gdi32" _
    (ByVal HDC As Int32, _
    ByVal lpszString As String, _
    ByVal cbString As Int32, _
    ByRef LP_size As Size) As Int32

    ''' <summary>
    ''' cbString is a character count, so "Hello" takes 5, and LP_size receives the width and height
    ''' in logical units; the 32 variant gives more accurate sizes than GetTextExtentPointA above.
    ''' </summary>
    Declare Function GetTextExtentPoint32A Lib "gdi32" _
    (ByVal HDC As Int32, _
    ByVal lpszString As String, _
    ByVal cbString As Int32, _
    ByRef LP_size As Size) As Int32

    ''' <summary>
    ''' Returns the previous colour, which can be restored after drawing; it applies to TextOutA and
    ''' ExtTextOutA output.
    ''' </summary>
    Declare Function SetTextColor Lib "gdi32" _
    (ByVal HDC As Int32, _
    ByVal COLORREF As Int32) As Int32

    'Textout
    Declare Function SetTextAlign Lib "gdi32" _
    (ByVal HDC As Int32, _
    ByVal fMode As Int32) As Int32
    ''' <summary>
    ''' X and Y are read against the alignment flags set by SetTextAlign; nCount limits how many
    ''' characters are drawn, so a count smaller than the string truncates it.
    ''' </summary>
    Declare Function TextOutA Lib "gdi32" _
    (ByVal HDC As Int32, _
    ByVal X As Int32, _
    ByVal Y As Int32, _
    ByVal lpString As String, _
    ByVal nCount As Int32) As Int32
    ''' <summary>
    ''' lpRect and lpDx are ByRef Int32, so GDI receives the address of the integer that is passed;
    ''' wOptions decides whether the rectangle clips the text, fills its background, or neither.
    ''' </summary>
    Declare Function ExtTextOutA Lib "gdi32" _
    (ByVal HDC As Int32, _
    ByVal X As Int32, _
    ByVal Y As Int32, _
    ByVal wOptions As Int32, _
    ByRef lpRect As Int32, _
    ByVal lpString As String, _
    ByVal nCount As Int32, _
    ByRef lpDx As Int32) As Int32

    'createlogfont

    Declare Function CreateFontA Lib "gdi32" _
    (ByVal H As Int32, _
    ByVal W As Int32, _
    ByVal E As Int32, _
    ByVal O As Int32, _
    ByVal WG As Int32, _
    ByVal I As Int32, _
    ByVal U As Int32, _
    ByVal S As Int32, _
    ByVal C As Int32, _
    ByVal OP As Int32, _
    ByVal CP As Int32, _
    ByVal Q As Int32, _
    ByVal PAF As Int32, _
    ByVal F As String) As Int32
    ''' <summary>
    ''' Stock objects belong to the system and are never passed to DeleteObject.
    ''' </summary>
    Declare Function GetStockObject Lib "gdi32" _
    (ByVal nIndex As Int32) As Int32
    ''' <summary>
    ''' Builds a font from the LogFont fields; the returned handle is selected into a DC and deleted
    ''' once deselected.
    ''' </summary>
    Declare Function CreateFontIndirectA Lib "gdi32" _
    (ByRef lpLogFont As LogFont) As Int32

    'CreateHatchBrush
    Declare Function CreateHatchBrush Lib "gdi32" _
    (ByVal nIndex As Int32, _
    ByVal COLORREF As Int32) As Int32

    'Set MapMode
    Declare Function SetMapMode Lib "gdi32" _
    (ByVal HDC As Int32, _
    ByVal nMapMode As Int32) As Int32

#End Region

#Region "User32"

    'Window position
    Declare Function SetWindowPos Lib "user32" _
    (ByVal hwnd As Int32, _
    ByVal hWndInsertAfter As Int32, _
    ByVal x As Int32, _
    ByVal y As Int32, _
    ByVal cx As Int32, _
    ByVal cy As Int32, _
    ByVal wFlags As Int32) As Int32

    'Input
    Declare Function GetInputState Lib "user32" () As Int32
    ''' <summary>
    ''' Fills NativePoint with screen coordinates, which must be converted to client coordinates
    ''' before they are used inside a window.
    ''' </summary>
    Declare Function GetCursorPos Lib "user32" _
    (ByRef lpPoint As NativePoint) As Int32

    'Device context
    Declare Function GetDC Lib "user32" _
    (ByVal hwnd As Int32) As Int32

    'send message
    Declare Function SendMessageA Lib "user32" _
    (ByVal HWND As Int32, _
    ByVal wMSG As Int32, _
    ByVal wPARAM As Int32, _
    ByRef lParam As Int32) As Int32

#End Region

#Region "API de relleno"

    ''' <summary>
    ''' Passing MinusOne for both sizes asks Windows to trim the process working set as far as it
    ''' can; Auto lets the marshaller pick the ANSI or Unicode entry point, and the Boolean result
    ''' is True on success.
    ''' </summary>
    Declare Auto Function SetProcessWorkingSetSize Lib "kernel32.dll" _
    (ByVal Process As Integer, _
    ByVal MinimumWorkingSetSize As Integer, _
    ByVal MaximumWorkingSetSize As Integer) As Boolean

    ''' <summary>
    ''' The ANSI entry point matches TextMetric, whose character fields are single Bytes; the
    ''' Unicode variant uses two-byte characters and a different layout.
    ''' </summary>
    Declare Function GetTextMetricsA Lib "gdi32" (ByVal hdc As Integer, ByRef lpMetrics As TextMetric) As Integer
    ''' <summary>
    ''' The name buffers must be preallocated strings, for example Space(256) with 256 passed as the
    ''' matching size; the ANSI text written into them is copied back to the String and has to be
    ''' trimmed at its first null character.
    ''' </summary>
    Declare Function GetVolumeInformationA Lib "kernel32" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Integer, ByRef lpMaximumComponetLength As Integer, ByRef lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer

#End Region

#Region "Estructuras"

    ''' <summary>
    ''' Three Integers (12 bytes), two Shorts (4) and six Integers (24) make 40 bytes, the value
    ''' biSize must hold before the structure is passed to GDI.
    ''' </summary>
    Structure BitmapInfoHeader
        Dim biSize As Integer
        Dim biWidth As Integer
        ''' <summary>
        ''' A positive height describes a bottom-up bitmap and a negative height a top-down one.
        ''' </summary>
        Dim biHeight As Integer
        Dim biPlanes As Short
        ''' <summary>
        ''' Bits per pixel, for example 24 or 32; it sets the row size together with biWidth.
        ''' </summary>
        Dim biBitCount As Short
        Dim biCompression As Integer
        Dim biSizeImage As Integer
        Dim biXPelsPerMeter As Integer
        Dim biYPelsPerMeter As Integer
        Dim biClrUsed As Integer
        Dim biClrImportant As Integer
    End Structure

    ''' <summary>
    ''' Same layout as the Win32 POINT, two 32-bit integers; MoveToEx and GetCursorPos write into
    ''' it.
    ''' </summary>
    Structure NativePoint
        Dim x As Integer
        Dim y As Integer
    End Structure

    ''' <summary>
    ''' The header is followed by room for a single RgbQuad colour entry.
    ''' </summary>
    Structure BitmapInfo
        Dim bmiHeader As BitmapInfoHeader
        Dim bmiColors As RgbQuad
    End Structure

    ''' <summary>
    ''' Field order and sizes mirror the ANSI LOGFONT: five Int32 values, eight Bytes, then the face
    ''' name.
    ''' </summary>
    Structure LogFont
        Dim LFHEIGHT As Int32
        Dim LFWIDTH As Int32
        Dim LFESCAPEMENT As Int32
        Dim LFORIENTATION As Int32
        ''' <summary>
        ''' Font weight on the GDI scale, where 400 is normal and 700 is bold.
        ''' </summary>
        Dim LFWEIGTH As Int32
        Dim LFITALIC As Byte
        Dim LFUNDERLINE As Byte
        Dim LFSTRIKEOUT As Byte
        Dim LFCHARSET As Byte
        Dim LFOUTPRECISION As Byte
        Dim LFCLIPPRECISION As Byte
        Dim LFQUALITY As Byte
        Dim LFPITCHANDFAMILY As Byte
        ''' <summary>
        ''' ByValArray with SizeConst 32 embeds exactly 32 bytes inline, so the array must be
        ''' dimensioned to 32 elements before marshalling, and the name must end with a null byte
        ''' inside them.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=32)> Dim LFFACENAME() As Byte
    End Structure

    ''' <summary>
    ''' Bytes run blue, green, red, reserved, the reverse of COLORREF, whose lowest byte is red.
    ''' </summary>
    Structure RgbQuad
        Dim rgbBlue As Byte
        Dim rgbGreen As Byte
        Dim rgbRed As Byte
        Dim rgbReserved As Byte
    End Structure

    ''' <summary>
    ''' Same field order as the Win32 RECT: left, top, right, bottom.
    ''' </summary>
    Structure NativeRect
        Dim left As Integer
        Dim top As Integer
        Dim right As Integer
        Dim bottom As Integer
    End Structure

    'GetTextMetric
    Structure TextMetric
        ''' <summary>
        ''' Field order must match the ANSI TEXTMETRIC exactly, eleven Integers followed by nine
        ''' Bytes; tmHeight equals tmAscent plus tmDescent, and line spacing adds tmExternalLeading
        ''' on top.
        ''' </summary>
        Dim tmHeight As Integer
        Dim tmAscent As Integer
        Dim tmDescent As Integer
        Dim tmInternalLeading As Integer
        Dim tmExternalLeading As Integer
        Dim tmAveCharWidth As Integer
        Dim tmMaxCharWidth As Integer
        Dim tmWeight As Integer
        Dim tmOverhang As Integer
        Dim tmDigitizedAspectX As Integer
        Dim tmDigitizedAspectY As Integer
        Dim tmFirstChar As Byte
        Dim tmLastChar As Byte
        Dim tmDefaultChar As Byte
        Dim tmBreakChar As Byte
        Dim tmItalic As Byte
        Dim tmUnderlined As Byte
        Dim tmStruckOut As Byte
        Dim tmPitchAndFamily As Byte
        Dim tmCharSet As Byte
    End Structure

#End Region

End Module 'NativeMethods
