Imports System.Runtime.InteropServices

''' <summary>
''' Clicks into a window of another process on an X display, through the X server's test
''' extension (libXtst), for jobs that only a running program can do (it starts its neighbours from
''' its own folder).
''' </summary>
Public Module XClick
    ''' <summary>
    ''' Xlib entry points used to find a window by its title and to read its geometry.
    ''' </summary>
    <DllImport("libX11.so.6")> Private Function XOpenDisplay(ByVal name As String) As IntPtr
    End Function
    <DllImport("libX11.so.6")> Private Function XCloseDisplay(ByVal display As IntPtr) As Integer
    End Function
    <DllImport("libX11.so.6")> Private Function XDefaultRootWindow(ByVal display As IntPtr) As IntPtr
    End Function
    ''' <summary>
    ''' The children array that XQueryTree returns is owned by the caller and must be released with
    ''' XFree.
    ''' </summary>
    <DllImport("libX11.so.6")> Private Function XQueryTree(ByVal display As IntPtr, ByVal w As IntPtr, ByRef root As IntPtr, ByRef parent As IntPtr, ByRef children As IntPtr, ByRef count As UInteger) As Integer
    End Function
    <DllImport("libX11.so.6")> Private Function XFetchName(ByVal display As IntPtr, ByVal w As IntPtr, ByRef name As IntPtr) As Integer
    End Function
    <DllImport("libX11.so.6")> Private Function XTranslateCoordinates(ByVal display As IntPtr, ByVal src As IntPtr, ByVal dest As IntPtr, ByVal x As Integer, ByVal y As Integer, ByRef destX As Integer, ByRef destY As Integer, ByRef child As IntPtr) As Integer
    End Function
    <DllImport("libX11.so.6")> Private Function XGetGeometry(ByVal display As IntPtr, ByVal d As IntPtr, ByRef root As IntPtr, ByRef x As Integer, ByRef y As Integer, ByRef width As UInteger, ByRef height As UInteger, ByRef border As UInteger, ByRef depth As UInteger) As Integer
    End Function
    <DllImport("libX11.so.6")> Private Function XRaiseWindow(ByVal display As IntPtr, ByVal w As IntPtr) As Integer
    End Function
    <DllImport("libX11.so.6")> Private Function XFree(ByVal data As IntPtr) As Integer
    End Function
    <DllImport("libX11.so.6")> Private Function XFlush(ByVal display As IntPtr) As Integer
    End Function
    ''' <summary>
    ''' XTest fakes input as if it came from the real pointer, so the other process receives an
    ''' ordinary click.
    ''' </summary>
    <DllImport("libXtst.so.6")> Private Function XTestFakeMotionEvent(ByVal display As IntPtr, ByVal screen As Integer, ByVal x As Integer, ByVal y As Integer, ByVal delay As ULong) As Integer
    End Function
    <DllImport("libXtst.so.6")> Private Function XTestFakeButtonEvent(ByVal display As IntPtr, ByVal button As UInteger, ByVal isPress As Integer, ByVal delay As ULong) As Integer
    End Function

    ''' <summary>The windows with that title now on the display (the test's own forms, for instance).</summary>
    Public Function Windows(ByVal displayName As String, ByVal title As String) As List(Of IntPtr)
        ' Repeats a full tree search, each pass skipping windows already found, until a pass finds
        ' none. So n matches cost n + 1 walks of the tree.
        Dim found As New List(Of IntPtr)
        Dim display = XOpenDisplay(displayName)
        If display = IntPtr.Zero Then Return found
        Try
            Do
                Dim w = Find(display, XDefaultRootWindow(display), title, found)
                If w = IntPtr.Zero Then Exit Do
                found.Add(w)
            Loop
        Finally
            XCloseDisplay(display)
        End Try
        Return found
    End Function

    ''' <summary>
    ''' Depth-first and pre-order: it checks w's own name, then each child in the order XQueryTree
    ''' gives. It returns the first match that is not in skip, or IntPtr.Zero.
    ''' </summary>
    Private Function Find(ByVal display As IntPtr, ByVal w As IntPtr, ByVal title As String, ByVal skip As ICollection(Of IntPtr)) As IntPtr
        Dim namePtr As IntPtr
        ' A window without a name still has its children searched.
        If XFetchName(display, w, namePtr) <> 0 AndAlso namePtr <> IntPtr.Zero Then
            ' The name is copied into a managed string before the native buffer is freed.
            Dim name = Marshal.PtrToStringAnsi(namePtr)
            XFree(namePtr)
            If name = title AndAlso Not skip.Contains(w) Then Return w
        End If
        Dim root, parent, children As IntPtr
        Dim count As UInteger
        If XQueryTree(display, w, root, parent, children, count) = 0 Then Return IntPtr.Zero
        Try
            For i = 0 To CInt(count) - 1
                ' The children array holds window ids, which are read one pointer-sized slot at a
                ' time.
                Dim found = Find(display, Marshal.ReadIntPtr(children, i * IntPtr.Size), title, skip)
                If found <> IntPtr.Zero Then Return found
            Next
        Finally
            ' Runs even when a match returns early from inside the loop.
            If children <> IntPtr.Zero Then XFree(children)
        End Try
        Return IntPtr.Zero
    End Function

    ''' <summary>
    ''' Waits for the window with that title and clicks at the point (x, y) of a form designed with
    ''' the client size designSize, scaled to the size the form has on screen; False if it never shows.
    ''' </summary>
    Public Function ClickAt(ByVal displayName As String, ByVal title As String, ByVal x As Integer, ByVal y As Integer, ByVal designSize As Drawing.Size, ByVal timeoutMs As Integer, ByVal skip As ICollection(Of IntPtr)) As Boolean
        ' Each call opens its own connection, which the Finally closes on every return path.
        Dim display = XOpenDisplay(displayName)
        If display = IntPtr.Zero Then Return False
        Try
            Dim rootWin = XDefaultRootWindow(display)
            Dim until = Now.AddMilliseconds(timeoutMs)
            Dim win As IntPtr
            ' Searches at least once, then every 100 ms until a match is found or the deadline
            ' passes.
            Do
                win = Find(display, rootWin, title, skip)
                If win <> IntPtr.Zero OrElse Now > until Then Exit Do
                Threading.Thread.Sleep(100)
            Loop
            If win = IntPtr.Zero Then Return False
            Threading.Thread.Sleep(1000)
            ' Above any other window that covers the same place.
            XRaiseWindow(display, win)
            XFlush(display)
            Threading.Thread.Sleep(300)
            ' The named window's first child is the client area.
            Dim r, p, children As IntPtr
            Dim count As UInteger
            Dim client = win
            ' If the window has no children, the named window itself is used.
            If XQueryTree(display, win, r, p, children, count) <> 0 AndAlso count > 0 Then
                client = Marshal.ReadIntPtr(children, 0)
                XFree(children)
            End If
            Dim gx, gy As Integer
            Dim width, height, border, depth As UInteger
            XGetGeometry(display, client, r, gx, gy, width, height, border, depth)
            Dim rx, ry As Integer
            Dim c As IntPtr
            ' Scales the design point to the client's real size, then converts it to root
            ' coordinates. For example, design 600×403 and point (166, 222) on a client of
            ' 1200×806 gives (332, 444).
            XTranslateCoordinates(display, client, rootWin, CInt(x * width / designSize.Width), CInt(y * height / designSize.Height), rx, ry, c)
            ' A screen of -1 means the display's current screen.
            XTestFakeMotionEvent(display, -1, rx, ry, 0)
            ' Press, then release of button 1, the release delayed by 50 ms.
            XTestFakeButtonEvent(display, 1, 1, 0)
            XTestFakeButtonEvent(display, 1, 0, 50)
            ' Sends the queued events before the connection is closed.
            XFlush(display)
            Return True
        Finally
            XCloseDisplay(display)
        End Try
    End Function
End Module
