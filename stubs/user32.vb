' STAND-IN: this file stands in for GetAsyncKeyState of the Windows user32 library, which this
' machine lacks. It answers from the X display's real keyboard state through libX11.
Imports System.Runtime.InteropServices

Public Module user32

    <DllImport("libX11.so.6")>
    Private Function XOpenDisplay(ByVal name As IntPtr) As IntPtr
    End Function

    <DllImport("libX11.so.6")>
    Private Function XQueryKeymap(ByVal display As IntPtr, <Out()> ByVal keys As Byte()) As Integer
    End Function

    <DllImport("libX11.so.6")>
    Private Function XKeysymToKeycode(ByVal display As IntPtr, ByVal keysym As IntPtr) As Byte
    End Function

    Private display As IntPtr

    ''' <summary>
    ''' Non-zero while the key with this Windows key code is down on the X display; 0 for code 0
    ''' and for a code with no key there.
    ''' </summary>
    Public Function GetAsyncKeyState(ByVal vKey As Integer) As Short
        Dim keysym As Integer = KeysymOf(vKey)
        If keysym = 0 Then Return 0
        If display = IntPtr.Zero Then display = XOpenDisplay(IntPtr.Zero)
        Dim keys(31) As Byte
        XQueryKeymap(display, keys)
        Dim code As Integer = XKeysymToKeycode(display, New IntPtr(keysym))
        If code = 0 Or (keys(code \ 8) And (1 << (code Mod 8))) = 0 Then Return 0
        Return &H8000S
    End Function

    ''' <summary>The X keysym of a Windows key code, or 0 where there is none.</summary>
    Private Function KeysymOf(ByVal vKey As Integer) As Integer
        Select Case vKey
            Case 8, 9, 13, 19, 27 : Return &HFF00 + vKey
            Case 16 : Return &HFFE1
            Case 17 : Return &HFFE3
            Case 18 : Return &HFFE9
            Case 20 : Return &HFFE5
            Case 32, 48 To 57 : Return vKey
            Case 33 To 35 : Return &HFF55 + vKey - 33
            Case 36 To 40 : Return &HFF50 + vKey - 36
            Case 45 : Return &HFF63
            Case 46 : Return &HFFFF
            Case 65 To 90 : Return vKey + 32
            Case 96 To 105 : Return &HFFB0 + vKey - 96
            Case 106 To 111 : Return &HFFAA + vKey - 106
            Case 112 To 127 : Return &HFFBE + vKey - 112
        End Select
        Return 0
    End Function

End Module
