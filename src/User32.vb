''' <summary>
''' Stands in for the two user32 calls that the borderless windows (frmLogin, frmKiosk,
''' frmKioskPayment, frmMemberAttendAlert, frmMemberCounselAlert, frmPlanAlert) make to be dragged
''' by their header: ReleaseCapture, then SendMessage(Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0).
''' user32 can't be had under Mono (its call ended the program), so both go through the windows'
''' own capture and message handling.
''' </summary>
Module User32

    Private Const WM_NCLBUTTONDOWN As Integer = &HA1
    Private Const HTCAPTION As Integer = 2

    ''' <summary>
    ''' A press on the caption (WM_NCLBUTTONDOWN with HTCAPTION) moves the window whose handle is
    ''' hwnd with the mouse, holding the capture, and returns once the left button is let go, as
    ''' Windows does (Mono's default handling ignores it). Any other message goes to the window's
    ''' default handling.
    ''' </summary>
    Public Function SendMessage(ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
        Dim target As Control = Control.FromHandle(New IntPtr(hwnd))
        If wMsg = WM_NCLBUTTONDOWN AndAlso wParam = HTCAPTION AndAlso target IsNot Nothing Then
            Dim start As Point = Cursor.Position
            Dim origin As Point = target.Location
            target.Capture = True
            Do While Not target.IsDisposed AndAlso target.Capture AndAlso Control.MouseButtons = MouseButtons.Left
                Dim pos As Point = Cursor.Position
                target.Location = New Point(origin.X + pos.X - start.X, origin.Y + pos.Y - start.Y)
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop
            If Not target.IsDisposed Then target.Capture = False
            Return 0
        End If
        Dim window As NativeWindow = NativeWindow.FromHandle(New IntPtr(hwnd))
        If window Is Nothing Then Return 0
        Dim msg As Message = Message.Create(New IntPtr(hwnd), wMsg, New IntPtr(wParam), New IntPtr(lParam))
        window.DefWndProc(msg)
        Return msg.Result.ToInt32()
    End Function

    ''' <summary>
    ''' Releases the mouse capture of the control of an open window that holds it.
    ''' </summary>
    Public Function ReleaseCapture() As Long
        For Each frm As Form In Application.OpenForms
            Dim holder As Control = fnCaptureHolder(frm)
            If holder IsNot Nothing Then
                holder.Capture = False
                Exit For
            End If
        Next
        Return 1
    End Function

    Private Function fnCaptureHolder(parent As Control) As Control
        If parent.Capture Then Return parent
        For Each child As Control In parent.Controls
            Dim holder As Control = fnCaptureHolder(child)
            If holder IsNot Nothing Then Return holder
        Next
        Return Nothing
    End Function

End Module
