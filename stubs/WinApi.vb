' Stand-ins for the three Windows API calls of LatNoun.vb (GetUserName from advapi32,
' ReleaseCapture and GetActiveWindow from user32), which Mono does not have: the same names and
' the same use by their callers, done with .NET's own means.
Module WinApi

    ''' <summary>
    ''' Puts the login name, followed by a NUL, at the start of lpBuffer; nSize is the room in the
    ''' buffer and comes back as the length written. Returns 0, and the room needed, when it does
    ''' not fit.
    ''' </summary>
    Public Function GetUserName(ByRef lpBuffer As String, ByRef nSize As Int32) As Int32
        Dim name As String = Environment.UserName & vbNullChar
        If Len(name) > nSize Then
            nSize = Len(name)
            Return 0
        End If
        lpBuffer = name & Mid(lpBuffer, Len(name) + 1)
        nSize = Len(name)
        Return 1
    End Function

    ''' <summary>Releases the mouse capture held by the active window.</summary>
    Public Function ReleaseCapture() As Int32
        If Not Form.ActiveForm Is Nothing Then Form.ActiveForm.Capture = False
        Return 1
    End Function

    Public Function GetActiveWindow() As IntPtr
        If Form.ActiveForm Is Nothing Then Return IntPtr.Zero
        Return Form.ActiveForm.Handle
    End Function
End Module
