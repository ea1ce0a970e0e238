Option Explicit On

''' <summary>
''' The module-level fields carry the prompt, title, captions, position and icon path from
''' ShowMsgBox into the hook callback. A second call before the hook fires replaces the values the
''' first box would use.
''' </summary>
Public Module MyMsg

    ' Allow MsgBox positioning and custom button captions
    '****************************************************************
    ' SetWindowsHookEx sets up a CBT hook that catches the activation
    ' of the message box, so its captions and position can be changed.
    '
    ' GetWindowLong gets the instance handle of the owner window, which
    ' is passed to SetWindowsHookEx.
    '
    ' GetCurrentThreadID gets the ID of the thread being used.
    '*****************************************************************
    Private Declare Function GetDesktopWindow Lib "user32" () As Integer

    Private Declare Function GetCurrentThreadId Lib "kernel32" () As Integer
    Private Declare Function GetWindowLong Lib "user32" Alias "GetWindowLongA" (ByVal hwnd As Integer, ByVal nIndex As Integer) As Integer
    Private Declare Function MessageBox Lib "user32" Alias "MessageBoxA" (ByVal hwnd As Integer, ByVal lpText As String, ByVal lpCaption As String, ByVal wType As Integer) As Integer
    Private Declare Function SetDlgItemText Lib "user32" Alias "SetDlgItemTextA" (ByVal hDlg As Integer, ByVal nIDDlgItem As Integer, ByVal lpString As String) As Integer
    Private Declare Function SetWindowsHookEx Lib "user32" Alias "SetWindowsHookExA" (ByVal idHook As Integer, ByVal lpfn As MsgBoxHookProcDelegate, ByVal hmod As Integer, ByVal dwThreadId As Integer) As Integer
    Private Declare Function UnhookWindowsHookEx Lib "user32" (ByVal hHook As Integer) As Integer
    Private Declare Function SetWindowText Lib "user32" Alias "SetWindowTextA" (ByVal hwnd As Integer, ByVal lpString As String) As Integer
    Private Declare Function MoveWindow Lib "user32" (ByVal hwnd As Integer, ByVal x As Integer, ByVal Y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal bRepaint As Integer) As Integer
    Private Declare Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As Integer

    Private Structure POINTAPI
        Dim x As Integer
        Dim Y As Integer
    End Structure

    Private Structure WINDOWPLACEMENT
        Dim Length As Integer
        Dim flags As Integer
        Dim showCmd As Integer
        Dim ptMinPosition As POINTAPI
        Dim ptMaxPosition As POINTAPI
        Dim rcNormalPosition As rect
    End Structure

    Private Declare Function GetWindowPlacement Lib "user32" (ByVal hwnd As Integer, ByRef lpwndp1 As WINDOWPLACEMENT) As Integer

    Public Const IDOK As Short = 1
    Public Const IDCANCEL As Short = 2
    Public Const IDABORT As Short = 3
    Public Const IDRETRY As Short = 4
    Public Const IDIGNORE As Short = 5
    Public Const IDYES As Short = 6
    Public Const IDNO As Short = 7

    Public Enum DefaultButton
        mbDefaultButton1 = 0
        mbDefaultButton2 = &H100
        mbDefaultButton3 = &H200
    End Enum

    Public Enum FlagType
        mbNone = 0
        mbinformation = &H40
        mbExclamation = &H30
        mbQuestion = &H20
        mbCritical = &H10
    End Enum

    Private Structure MSGBOX_HOOK_PARAMS
        Dim hwndOwner As Integer
        Dim hHook As Integer
    End Structure

    Public Delegate Function MsgBoxHookProcDelegate(ByVal uMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

    Private Const IDPROMPT As Integer = &HFFFF
    Private Const WH_CBT As Short = 5
    Private Const GWL_HINSTANCE As Short = (-6)
    Private Const HCBT_ACTIVATE As Short = 5

    Private Structure rect
        Dim Left_Renamed As Integer
        Dim Top As Integer
        Dim Right_Renamed As Integer
        Dim Bottom As Integer
    End Structure

    Private MSGHOOK As MSGBOX_HOOK_PARAMS
    Private mHookProc As MsgBoxHookProcDelegate
    Private mLeft As Integer
    Private mTop As Integer
    Private sIcon As String
    Private strYes, strNo, strCancel As String
    Private strPrompt, strTitle As String

    Public Const IMAGE_BITMAP As Short = 0
    Public Const IMAGE_ICON As Short = 1
    Public Const IMAGE_CURSOR As Short = 2
    Public Const IMAGE_ENHMETAFILE As Short = 3

    Public Const LR_DEFAULTCOLOR As Integer = &H0
    Public Const LR_MONOCHROME As Integer = &H1
    Public Const LR_COLOR As Integer = &H2
    Public Const LR_COPYRETURNORG As Integer = &H4
    Public Const LR_COPYDELETEORG As Integer = &H8
    Public Const LR_LOADFROMFILE As Integer = &H10
    Public Const LR_LOADTRANSPARENT As Integer = &H20
    Public Const LR_DEFAULTSIZE As Integer = &H40
    Public Const LR_LOADMAP3DCOLORS As Integer = &H1000
    Public Const LR_CREATEDIBHeader As Integer = &H2000
    Public Const LR_COPYFROMRESOURCE As Integer = &H4000
    Public Const LR_SHARED As Integer = &H8000

    Public Const WM_GETICON As Integer = &H7F
    Public Const WM_SETICON As Integer = &H80

    Public Const ICON_SMALL As Short = 0
    Public Const ICON_BIG As Short = 1

    Public Const IMG_DEFAULT_HEIGHT As Short = 16
    Public Const IMG_DEFAULT_WIDTH As Short = 16

    Declare Function LoadImage Lib "user32" Alias "LoadImageA" (ByVal hInst As Integer, ByVal lpsz As String, ByVal un1 As Integer, ByVal n1 As Integer, ByVal n2 As Integer, ByVal un2 As Integer) As Integer
    Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer


    ''' <summary>
    ''' This sets the small title-bar icon of hwnd from an icon file. Nothing changes when the image
    ''' fails to load and hImg is 0.
    ''' </summary>
    Public Sub SetFormIcon(ByVal hwnd As Integer, ByVal sIcon As String)
        Dim hImg As Integer
        Dim Ret As Integer

        hImg = LoadImage(0, sIcon, IMAGE_ICON, LR_LOADFROMFILE Or LR_LOADFROMFILE, LR_LOADFROMFILE, LR_LOADFROMFILE)
        If hImg Then
            Ret = SendMessage(hwnd, WM_SETICON, ICON_SMALL, hImg)
        End If

    End Sub

    'MsgBox with an optional icon file for its title bar.

    '*****************************************************************************************************
    'Shows a MessageBox, optionally moved to the given screen coordinates
    '(lLeft, lTop), with up to (3) custom button captions.
    '
    'With three captions the box has Yes/No/Cancel buttons, with two
    'Yes/No buttons, and with no captions just an OK button.
    'The result is the ID of the button that was pressed.
    '*****************************************************************************************************
    Public Function ShowMsgBox(ByRef sPrompt As String,
                            ByRef sTitle As String,
                            ByRef lFlagType As FlagType,
                            ByRef lDefaultButton As DefaultButton,
                            Optional ByRef lLeft As Object = 0,
                            Optional ByRef lTop As Object = 0,
                            Optional ByRef sText1 As Object = Nothing,
                            Optional ByRef sText2 As Object = Nothing,
                            Optional ByRef sText3 As Object = Nothing,
                            Optional ByRef sIconPath As Object = Nothing,
                            Optional ByRef hwndThreadOwner As Integer = 0) As MsgBoxResult

        strPrompt = sPrompt
        strTitle = sTitle
        ' Assigning the Int64 to an Integer field narrows it, so a value outside the Integer range
        ' throws OverflowException.
        mLeft = CType(lLeft, Int64)
        mTop = CType(lTop, Int64)

        Dim lThreadID, lMyDlgThreadID, hwndOwner As Integer
        Dim lFlags As Integer

        strYes = String.Empty
        strNo = String.Empty
        strCancel = String.Empty

        ' Captions are treated as empty when omitted or Nothing. The branches are tested from
        ' three captions down, so a call with all three captions never reaches the two-caption
        ' branch.
        If (sText1 <> String.Empty) AndAlso (sText2 <> String.Empty) AndAlso (sText3 <> String.Empty) Then

            'strings for buttons are passed in, make local
            strYes = sText1
            strNo = sText2
            strCancel = sText3
            'dialog box with other than just the OK button
            lFlags = 0 + 3 + lFlagType + lDefaultButton

        ElseIf (sText1 <> String.Empty) AndAlso (sText2 <> String.Empty) Then

            'strings for buttons other than OK are passed in, make local
            strYes = sText1
            strNo = sText2
            ' Type 4 gives Yes/No buttons, which take the first two captions.
            lFlags = 0 + 4 + lFlagType + lDefaultButton

        ElseIf (sText1 <> String.Empty) Then

            'strings for buttons other than OK are passed in, make local
            strYes = sText1
            lFlags = 0 + 4 + lFlagType + lDefaultButton

        ElseIf (sText1 = String.Empty) AndAlso (sText2 = String.Empty) Then

            strCancel = sText3
            lFlags = 0 + 0 + lFlagType + lDefaultButton  'just an OK button
        End If

        sIcon = ""
        If Not IsNothing(sIconPath) Then
            ' The icon is used only when Dir finds the file. Otherwise sIcon stays empty and the
            ' hook leaves the title-bar icon alone.
            If Dir(CStr(sIconPath), vbNormal) <> "" Then sIcon = CStr(sIconPath)
        End If

        ' Retrieves the instance handle of the owner window.
        lThreadID = GetWindowLong(CType(hwndThreadOwner, Int64), GWL_HINSTANCE)
        lMyDlgThreadID = GetCurrentThreadId

        ' Retrieves the Windows handle of the Desktop Window
        hwndOwner = GetDesktopWindow

        ' The hook must be in place before MessageBox runs so that the box's activation on this
        ' thread reaches MsgBoxHookProc.
        With MSGHOOK
            .hwndOwner = hwndOwner
            'Deals with hooking and unhooking during the message processing
            mHookProc = AddressOf MsgBoxHookProc
            .hHook = SetWindowsHookEx(WH_CBT, mHookProc, lThreadID, lMyDlgThreadID)
        End With

        ' MessageBox blocks until a button is pressed. Its result is the button ID (IDOK 1,
        ' IDCANCEL 2, IDYES 6, IDNO 7), and these IDs match the MsgBoxResult values.
        Return MessageBox(hwndOwner, sPrompt, sTitle, lFlags)

    End Function

    'Deals with hooking and unhooking during the message processing
    'Obtains control of the thread when we need it (Windows call back)
    Public Function MsgBoxHookProc(uMsg As Integer, wParam As Integer, lParam As Integer) As Integer
        Dim lW, lH As Integer
        Dim MsgBoxParent As Integer
        Dim WP As WINDOWPLACEMENT

        'We need to know when the message box is created so:
        If uMsg = HCBT_ACTIVATE Then

            'WParam is the window handle of the message box
            'This is used to set the properties of the message box
            SetWindowText(wParam, strTitle)
            ' Captions are set by button ID. A caption whose button is not on the box has no
            ' effect.
            If strYes <> String.Empty Then SetDlgItemText(wParam, IDYES, strYes)

            If strNo <> String.Empty Then SetDlgItemText(wParam, IDNO, strNo)

            If strCancel <> String.Empty Then SetDlgItemText(wParam, IDCANCEL, strCancel)

            'Sets the actual prompt text of the message box
            SetDlgItemText(wParam, IDPROMPT, strPrompt)

            'The message box window is the one in wParam
            MsgBoxParent = wParam

            'Move the window to the caller's coordinates, keeping its size.
            If mLeft + mTop > 0 Then

                'This gets information about the message box so its size is known
                GetWindowPlacement(MsgBoxParent, WP)

                'Get the old message box sizes
                lW = WP.rcNormalPosition.Right_Renamed - WP.rcNormalPosition.Left_Renamed
                lH = WP.rcNormalPosition.Bottom - WP.rcNormalPosition.Top

                'Move the window to its new location
                MoveWindow(MsgBoxParent, mLeft, mTop, lW, lH, True)
            End If

            If Len(sIcon) > 0 Then

                Dim hImg, Ret As Integer
                hImg = LoadImage(0, sIcon, IMAGE_ICON, LR_LOADFROMFILE Or LR_LOADFROMFILE, LR_LOADFROMFILE, LR_LOADFROMFILE)
                If hImg Then
                    Ret = SendMessage(MsgBoxParent, WM_SETICON, ICON_SMALL, hImg)
                End If
            End If

            ' This function releases the Windows hook (which was established for the life of the window).
            UnhookWindowsHookEx(MSGHOOK.hHook)
        End If

        ' Returning 0 lets Windows carry on with the operation the hook was notified of.
        Return 0
    End Function
    Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" Alias "SetProcessWorkingSetSize" (process As System.IntPtr, minimumWorkingSetSize As Integer, maximumWorkingSetSize As Integer) As Integer
    ''' <summary>
    ''' Collecting and finalizing first frees managed memory before the working set is trimmed. The
    ''' sizes -1, -1 ask Windows to trim the working set as far as it can.
    ''' </summary>
    Public Sub FlushMemory()
        Try
            GC.Collect()
            GC.WaitForPendingFinalizers()

            Dim p As System.Diagnostics.Process
            ' Trimming is done only on NT-based platforms.
            If (System.Environment.OSVersion.Platform = PlatformID.Win32NT) Then
                SetProcessWorkingSetSize(System.Diagnostics.Process.GetCurrentProcess.Handle, -1, -1)
                ' The same trim is applied to every process with the companion name. An exception,
                ' such as denied access to a process handle, ends the loop and is swallowed.
                For Each p In System.Diagnostics.Process.GetProcessesByName("LSLink2018")
                    SetProcessWorkingSetSize(p.Handle, -1, -1)
                Next
            End If
        Catch ex As Exception
            'Do Nothing
        End Try
    End Sub
    ''' <summary>
    ''' ShowMsgBox's call on VB's MsgBox, for where the user32 hook can't run: the captions pick the
    ''' buttons as ShowMsgBox does (three: Yes/No/Cancel, two: Yes/No, otherwise OK), shown with
    ''' their standard texts; position and icon path are not used.
    ''' </summary>
    Public Function xMsgBox(ByRef sPrompt As String,
                            ByRef sTitle As String,
                            ByRef lFlagType As FlagType,
                            ByRef lDefaultButton As DefaultButton,
                            Optional ByRef lLeft As Object = 0,
                            Optional ByRef lTop As Object = 0,
                            Optional ByRef sText1 As Object = Nothing,
                            Optional ByRef sText2 As Object = Nothing,
                            Optional ByRef sText3 As Object = Nothing,
                            Optional ByRef sIconPath As Object = Nothing,
                            Optional ByRef hwndThreadOwner As Integer = 0) As MsgBoxResult
        Dim buttons As MsgBoxStyle = MsgBoxStyle.OkOnly
        If (sText1 <> String.Empty) AndAlso (sText2 <> String.Empty) AndAlso (sText3 <> String.Empty) Then
            buttons = MsgBoxStyle.YesNoCancel
        ElseIf (sText1 <> String.Empty) AndAlso (sText2 <> String.Empty) Then
            buttons = MsgBoxStyle.YesNo
        End If
        Return MsgBox(sPrompt, CType(buttons + lFlagType + lDefaultButton, MsgBoxStyle), sTitle)
    End Function
End Module
