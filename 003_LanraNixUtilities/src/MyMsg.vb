' Shows Windows message boxes whose button captions, prompt, title, position and icon can be
' replaced, and also sets form icons and trims process memory. XMsgBox copies its arguments into
' module fields, installs a CBT hook on the current thread and calls MessageBox. When the box
' activates, MsgBoxHookProc reads those fields to rewrite the texts, move the window and set the
' icon, then removes its own hook. The fields and MSGHOOK are shared module state, so they must be
' filled before the hook is installed, and only one hooked box can be prepared at a time. Off
' Windows, WinFormsMsgBox builds a WinForms box from the same style bits instead.
Option Explicit On
Imports System.Runtime.InteropServices
Public Module MyMsg
#Region "Convert RmMsg code"
    ' VbMsgBoxResult
    Public Const IDOK As Short = 1
    Public Const IDCANCEL As Short = 2
    Public Const IDABORT As Short = 3
    Public Const IDRETRY As Short = 4
    Public Const IDIGNORE As Short = 5
    Public Const IDYES As Short = 6
    Public Const IDNO As Short = 7

    ''' <summary>
    ''' Dialog control ID that the hook uses to replace the prompt text inside the box.
    ''' </summary>
    Private Const IDPROMPT As Integer = 65535
    Private Const WH_CBT As Short = 5
    Private Const GWL_HINSTANCE As Short = (-6)
    Private Const HCBT_ACTIVATE As Short = 5
    Private MSGHOOK As MSGBOX_HOOK_PARAMS
    ' Held here so the collector keeps the hook's delegate alive while the native hook can call it.
    Private ReadOnly _hookProc As MsgBoxHookProcDelegate = AddressOf MsgBoxHookProc
    ''' <summary>
    ''' Target screen position for the box. Moving only happens when their sum is above zero, so
    ''' (0,0) leaves the box where the system placed it.
    ''' </summary>
    Private _mLeft As Integer
    Private _mTop As Integer
    Private _sIcon As String
    ''' <summary>
    ''' Custom button captions read by the hook. They are only assigned in XMsgBox's matching
    ''' branches, so a value from an earlier call stays until it is overwritten.
    ''' </summary>
    Private _strYes As String
    Private _strNo As String
    Private _strCancel As String
    Private _strPrompt As String
    Private _strTitle As String

    ' Define Win API Types
    Private Structure rect
        Dim Left_Renamed As Integer
        Dim Top As Integer
        Dim Right_Renamed As Integer
        Dim Bottom As Integer
    End Structure

    Private Structure POINTAPI
        Dim X As Integer
        Dim Y As Integer
    End Structure

    Private Structure WINDOWPLACEMENT
        Dim Length As Integer
        Dim Flags As Integer
        Dim ShowCmd As Integer
        Dim ptMinPosition As POINTAPI
        Dim ptMaxPosition As POINTAPI
        Dim rcNormalPosition As rect
    End Structure

    ' Define Win API methods
    Private Declare Function GetDesktopWindow Lib "user32" () As Integer
    Private Declare Function GetCurrentThreadId Lib "kernel32" () As Integer
    Private Declare Function GetWindowLong Lib "user32" Alias "GetWindowLongA" (ByVal hwnd As Integer, ByVal nIndex As Integer) As Integer
    Private Declare Function MessageBox Lib "user32" Alias "MessageBoxA" (ByVal hwnd As Integer, ByVal lpText As String, ByVal lpCaption As String, ByVal wType As Integer) As Integer
    Private Declare Function SetDlgItemText Lib "user32" Alias "SetDlgItemTextA" (ByVal hDlg As Integer, ByVal nIDDlgItem As Integer, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpString As String) As Integer
    Private Declare Function SetWindowsHookEx Lib "user32" Alias "SetWindowsHookExA" (ByVal idHook As Integer, ByVal lpfn As MsgBoxHookProcDelegate, ByVal hmod As Integer, ByVal dwThreadId As Integer) As Integer
    Private Declare Function UnhookWindowsHookEx Lib "user32" (ByVal hHook As Integer) As Integer
    Private Declare Function SetWindowText Lib "user32" Alias "SetWindowTextA" (ByVal hwnd As Integer, ByVal lpString As String) As Integer
    Private Declare Function MoveWindow Lib "user32" (ByVal hwnd As Integer, ByVal x As Integer, ByVal Y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal bRepaint As Integer) As Integer
    Private Declare Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As Integer
    Private Declare Function GetWindowPlacement Lib "user32" (ByVal hwnd As Integer, ByRef lpwndp1 As WINDOWPLACEMENT) As Integer
    Public Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal process As IntPtr, ByVal minimumWorkingSetSize As Integer, ByVal maximumWorkingSetSize As Integer) As Integer

    ' Declaration of API functions for Icon
    Public Const ImageBitmap As Short = 0
    Public Const ImageIcon As Short = 1
    Public Const ImageCursor As Short = 2
    Public Const IMAGE_ENHMETAFILE As Short = 3
    Public Const LR_DEFAULTCOLOR As Integer = 0
    Public Const LR_MONOCHROME As Integer = 1
    Public Const LR_COLOR As Integer = 2
    Public Const LR_COPYRETURNORG As Integer = 4
    Public Const LR_COPYDELETEORG As Integer = 8
    Public Const LR_LOADFROMFILE As Integer = 16
    Public Const LR_LOADTRANSPARENT As Integer = 32
    Public Const LR_DEFAULTSIZE As Integer = 64
    Public Const LR_LOADMAP3DCOLORS As Integer = 4096
    Public Const LR_CREATEDIBHeader As Integer = 8192
    Public Const LR_COPYFROMRESOURCE As Integer = 16384
    Public Const LR_SHARED As Integer = 32768

    Public Const WM_GETICON As Integer = &H7F
    Public Const WM_SETICON As Integer = &H80
    Public Const ICON_SMALL As Short = 0
    Public Const ICON_BIG As Short = 1
    Public Const IMG_DEFAULT_HEIGHT As Short = 16
    Public Const IMG_DEFAULT_WIDTH As Short = 16

    Declare Function LoadImage Lib "user32" Alias "LoadImageA" (ByVal hInst As Integer, ByVal lpsz As String, ByVal un1 As Integer, ByVal n1 As Integer, ByVal n2 As Integer, ByVal un2 As Integer) As Integer
    Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As Integer) As Integer

    ''' <summary>
    ''' Loads the file at sIcon as an image and sends it to hwnd as the small window icon. A zero
    ''' handle means the load failed, and then no message is sent.
    ''' </summary>
    Public Sub SetFormIcon(ByVal hwnd As Integer, ByVal sIcon As String)
        Dim nImage As Integer
        nImage = LoadImage(0, sIcon, ImageCursor, LR_LOADFROMFILE, LR_LOADFROMFILE, LR_LOADFROMFILE)
        If nImage <> 0 Then
            SendMessage(hwnd, WM_SETICON, ICON_SMALL, nImage)
        End If
    End Sub

    Public Function XMsgBox(ByRef sPrompt As String, ByRef sTitle As String,
                            ByRef lFlagType As FlagType,
                            ByRef lDefaultButton As DefaultButton,
                            Optional ByRef lLeft As Object = 0,
                            Optional ByRef lTop As Object = 0,
                            Optional ByRef sText1 As Object = Nothing,
                            Optional ByRef sText2 As Object = Nothing,
                            Optional ByRef sText3 As Object = Nothing,
                            Optional ByRef sIconPath As Object = Nothing,
                            Optional ByRef hwndThreadOwner As Integer = 0) As MsgBoxResult

        ' Pass the message string and message caption.
        ' Traps message events. Call this function in MDI Child or Document Window.

        Dim hwndOwner As Integer


        ' These fields must be set before the hook is installed below, because MsgBoxHookProc
        ' reads them while MessageBox is still blocking inside this call.
        _strPrompt = sPrompt
        _strTitle = sTitle
        _mLeft = CInt(CLng(lLeft))
        _mTop = CInt(CLng(lTop))

        Dim lStyle As Integer
        ' Clears the low four button bits so that only icon and higher flags from FlagType remain.
        ' For example, MbQuestion (&H20) is kept, while YesNoCancel (&H3) becomes 0.
        Dim lFlags As Integer = CInt(lFlagType) And Not &HF
        ' The number of non-empty captions picks the button set. For example, two captions,
        ' MbQuestion and MbDefaultButton2 give YesNo (4) + &H20 + &H100 = &H124.
        If sText1 <> String.Empty AndAlso sText2 <> String.Empty AndAlso sText3 <> String.Empty Then
            _strYes = CStr(sText1)
            _strNo = CStr(sText2)
            _strCancel = CStr(sText3)
            lStyle = CInt(MsgBoxStyle.YesNoCancel) + lFlags + CInt(lDefaultButton)
        ElseIf sText1 <> String.Empty AndAlso sText2 <> String.Empty Then
            _strYes = CStr(sText1)
            _strNo = CStr(sText2)
            lStyle = CInt(MsgBoxStyle.YesNo) + lFlags + CInt(lDefaultButton)
        ElseIf sText1 <> String.Empty Then
            _strYes = CStr(sText1)
            lStyle = 6 + lFlags + CInt(lDefaultButton)
        ElseIf sText1 = String.Empty AndAlso sText2 = String.Empty Then
            _strCancel = CStr(sText3)
            lStyle = CInt(MsgBoxStyle.OkOnly) + lFlags + CInt(lDefaultButton)
        End If

        _sIcon = ""
        If Not IsNothing(sIconPath) Then
            ' Dir returns an empty string when no file matches, so only a path that exists is kept
            ' for the hook to load.
            If Dir(CStr(sIconPath)) <> "" Then
                _sIcon = CStr(sIconPath)
            End If
        End If

        Dim hInstance As Integer
        Dim MyThread As Integer

        ' user32/kernel32 exist only on Windows; elsewhere (Mono) WinForms shows the box.
        If Environment.OSVersion.Platform <> PlatformID.Win32NT Then Return WinFormsMsgBox(sPrompt, sTitle, lStyle, sText1, sText2, sText3)
        hInstance = GetWindowLong(hwndThreadOwner, GWL_HINSTANCE)
        MyThread = GetCurrentThreadId()

        ' The desktop is the owner, and it is recorded in MSGHOOK together with the hook handle
        ' that MsgBoxHookProc later removes.
        hwndOwner = GetDesktopWindow()
        MSGHOOK.HwndOwner = hwndOwner
        MSGHOOK.HHook = SetWindowsHookEx(WH_CBT, _hookProc, hInstance, MyThread)
        ' MessageBox blocks until the user closes the box. Its button IDs (1–7) match the
        ' MsgBoxResult values, so the return can be cast directly.
        XMsgBox = CType(MessageBox(hwndOwner, sPrompt, sTitle, lStyle), MsgBoxResult)

        Exit Function
    End Function

    ''' <summary>
    ''' Stand-in for the hooked MessageBox where user32 is missing: the same button set, icon and
    ''' default button through WinForms, with the custom captions named in the prompt.
    ''' </summary>
    Private Function WinFormsMsgBox(sPrompt As String, sTitle As String, lStyle As Integer,
                                    sText1 As Object, sText2 As Object, sText3 As Object) As MsgBoxResult
        ' The low four style bits select the button set. Any value above RetryCancel falls back to
        ' OK.
        Dim buttons = CType(lStyle And &HF, System.Windows.Forms.MessageBoxButtons)
        If buttons > System.Windows.Forms.MessageBoxButtons.RetryCancel Then buttons = System.Windows.Forms.MessageBoxButtons.OK
        ' Only non-empty captions are kept, in the order of the first, second and third text.
        Dim captions = {CStr(sText1), CStr(sText2), CStr(sText3)}.Where(Function(c) Not String.IsNullOrEmpty(c)).ToArray()
        Dim standard = {"Yes", "No", "Cancel", "OK"}
        ' OK gets one name and YesNo gets two. Every other set is labelled with the three names
        ' Yes, No and Cancel.
        Dim names As String() = If(buttons = System.Windows.Forms.MessageBoxButtons.OK, {"OK"},
                                   If(buttons = System.Windows.Forms.MessageBoxButtons.YesNo, {"Yes", "No"}, {"Yes", "No", "Cancel"}))
        ' The prompt is extended only when some caption is not a standard word. For example,
        ' captions "Save" and "Discard" on YesNo append "Yes = Save, No = Discard". Zip stops at
        ' the shorter list.
        If captions.Any(Function(c) Not standard.Contains(c)) Then
            sPrompt &= vbCrLf & vbCrLf & String.Join(", ", names.Zip(captions, Function(n, c) n & " = " & c))
        End If
        Dim icon = CType(lStyle And &HF0, System.Windows.Forms.MessageBoxIcon)
        ' Bits 8–11 hold the default-button index. For &H124 this is 1, which gives Button2. An
        ' index with no matching name resets to the first button.
        Dim defaultIndex = (lStyle And &HF00) >> 8
        If defaultIndex >= names.Length Then defaultIndex = 0
        Dim defaultButton = CType(defaultIndex << 8, System.Windows.Forms.MessageBoxDefaultButton)
        ' WinForms DialogResult values for OK through No equal the MsgBoxResult values, so the
        ' cast keeps the meaning.
        Return CType(System.Windows.Forms.MessageBox.Show(sPrompt, sTitle, buttons, icon, defaultButton), MsgBoxResult)
    End Function

    ' MsgBoxHookProc
    ' C version reference: Q196462
    Public Function MsgBoxHookProc(ByVal uMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
        ' Reposition message box to the location specified

        Dim ClassName As String
        Dim mWidth, mHeight As Integer
        Dim lWindowHWND As Integer
        Dim tW As WINDOWPLACEMENT

        If uMsg = HCBT_ACTIVATE Then
            ' The title is set first because FindWindow below looks the window up by this caption.
            SetWindowText(wParam, _strTitle)

            If _strYes <> String.Empty Then SetDlgItemText(wParam, IDYES, _strYes)
            If _strNo <> String.Empty Then SetDlgItemText(wParam, IDNO, _strNo)
            If _strCancel <> String.Empty Then SetDlgItemText(wParam, IDCANCEL, _strCancel)
            SetDlgItemText(wParam, IDPROMPT, _strPrompt)
            ' ClassName is never assigned, so the lookup is by window caption alone.
            lWindowHWND = FindWindow(ClassName, _strTitle)
            ' The box keeps its own size: width and height come from its normal placement
            ' rectangle, and only the top-left corner changes. For example, left 100 and top 0 sum
            ' to 100, which is above zero, so the box moves to (100, 0).
            If _mLeft + _mTop > 0 Then
                GetWindowPlacement(lWindowHWND, tW)
                mWidth = tW.rcNormalPosition.Right_Renamed - tW.rcNormalPosition.Left_Renamed
                mHeight = tW.rcNormalPosition.Bottom - tW.rcNormalPosition.Top
                MoveWindow(lWindowHWND, _mLeft, _mTop, mWidth, mHeight, -1)
            End If
            If Len(_sIcon) > 0 Then
                Dim nImage As Integer
                nImage = LoadImage(0, _sIcon, ImageCursor, LR_LOADFROMFILE, LR_LOADFROMFILE, LR_LOADFROMFILE)
                If nImage <> 0 Then
                    SendMessage(lWindowHWND, WM_SETICON, ICON_SMALL, nImage)
                End If
            End If
            ' The hook is removed on the first activation, so later windows on this thread are not
            ' rewritten.
            UnhookWindowsHookEx(MSGHOOK.HHook)
        End If
        ' In a CBT hook, returning 0 lets the activation go ahead.
        MsgBoxHookProc = 0
    End Function

    ''' <summary>
    ''' Forces a garbage collection and finalizer pass. On Windows it then calls
    ''' SetProcessWorkingSetSize with -1, -1, which asks the system to trim as many pages as
    ''' possible from the working set. Any exception is swallowed, so a failure leaves memory as it
    ''' was.
    ''' </summary>
    Public Sub FlushMemory()
        Try
            ' Get the name of this process
            Dim processName As String = System.IO.Path.GetFileName(Environment.GetCommandLineArgs()(0))
            System.GC.Collect()
            System.GC.WaitForPendingFinalizers()
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
                SetProcessWorkingSetSize(System.Diagnostics.Process.GetCurrentProcess.Handle, -1, -1)
                ' Make all processes with this name start from scratch
                For Each proc As Process In Process.GetProcessesByName(processName)
                    SetProcessWorkingSetSize(proc.Handle, -1, -1)
                Next proc
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "For MsgBox"

    'Enumerations
    Public Enum FlagType
        MbNone = &H0
        Mbinformation = &H40
        MbExclamation = &H30
        MbQuestion = &H20
        MbCritical = &H10
        Question = MbQuestion
        vbQuestion = MbQuestion
        XMsgBoxIconQuestion = MbQuestion
        Exclamation = MbExclamation
        vbExclamation = MbExclamation
        MsgICONEXCLAMATION = MbExclamation
        MsgBoxErrorProceedCancel = MbCritical
        YesNoCancel = &H3
        vbYesNoXCancel = YesNoCancel
        mbYesNoCancel = YesNoCancel
        XMsgBoxYesNoCancel = YesNoCancel
        mlOKCancelYesNo = YesNoCancel
        MsgBoxIsYes = &H4
        MsgBoxSetForeground = &H10000
    End Enum

    ''' <summary>
    ''' Values sit in bits 8–9 of the style and are added directly to it. WinFormsMsgBox shifts them
    ''' down to get a button index.
    ''' </summary>
    Public Enum DefaultButton
        MbDefaultButton1 = &H0
        MbDefaultButton2 = &H100
        MbDefaultButton3 = &H200
        Button1 = MbDefaultButton1
        First = MbDefaultButton1
        vbFirst = MbDefaultButton1
        XMsgBoxDefaultButton1 = MbDefaultButton1
        MsgbdefaultButton1 = MbDefaultButton1
        Button2 = MbDefaultButton2
        DefaultButton2 = MbDefaultButton2
        Second = MbDefaultButton2
        vbSecond = MbDefaultButton2
        vbButton2 = MbDefaultButton2
        vbDefaultButton2 = MbDefaultButton2
        XMsgBoxDefaultButton2 = MbDefaultButton2
        MsgbdefaultButton2 = MbDefaultButton2
        mlbtnNo = MbDefaultButton2
        Button3 = MbDefaultButton3
        DefaultButton3 = MbDefaultButton3
        Third = MbDefaultButton3
        vbButton3 = MbDefaultButton3
        vbDefaultButton3 = MbDefaultButton3
        mlbtnCancel = MbDefaultButton3
    End Enum

    ''' <summary>
    ''' Shared between XMsgBox and the hook so that the hook can unhook itself through HHook.
    ''' </summary>
    Private Structure MSGBOX_HOOK_PARAMS
        Dim HwndOwner As Integer
        Dim HHook As Integer
    End Structure

    ''' <summary>
    ''' Its signature must match MsgBoxHookProc so that _hookProc can be passed to SetWindowsHookEx.
    ''' </summary>
    Public Delegate Function MsgBoxHookProcDelegate(ByVal uMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

#End Region

End Module
