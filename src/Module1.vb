' Helpers and Win32 declarations used by the forms: two waits that keep pumping messages, a
' recursive control lookup, and signatures for windows, device contexts, input and the multimedia
' timer. The waits hold the UI thread while running Application.DoEvents, so event handlers such
' as page-load handlers can run, and re-enter their callers, during a wait. Module fields keep one
' Form1 instance, a plain Form, and the cancel flag that autoclose clears.
Imports System.Text
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.Marshal
Imports System.Security.Cryptography

Module Module1

    ''' <summary>
    ''' Starts True; autoclose's cancel button sets it to False.
    ''' </summary>
    Public cancel_bt As Boolean = True
    ''' <summary>
    ''' One Form1 instance, created when the module is first used.
    ''' </summary>
    Public Form1 As Form1 = New Form1()
    Public Form2 As Form = New Form()


    ''' <summary>
    ''' Busy-waits waittime milliseconds measured with timeGetTime, e.g. Wait(500) loops until 500
    ''' ms have passed; DoEvents inside lets pending UI and browser events run, so handlers may fire
    ''' before it returns.
    ''' </summary>
    Public Sub Wait(ByVal waittime As Long)
        Dim StartTime As Long = timeGetTime()   '開始時刻を取得

        While timeGetTime() - StartTime < waittime
            Application.DoEvents()
        End While
    End Sub

    ''' <summary>
    ''' Same idea in whole seconds using the clock: WaitFor(3) sets the stop time to now plus 3 s
    ''' and pumps messages until Now reaches it; a zero or negative value returns at once.
    ''' </summary>
    Public Sub WaitFor(ByVal second As Integer)
        ' 現在の時刻に秒化して設定
        Dim stopTime As Date
        stopTime = DateAdd("s", second, Now)

        ' 設定された時間まで繰り返し
        Do While Now < stopTime
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' FindControls() 
    ''' </summary>
    ''' <param name="HandleParent">親ウインドウハンドル</param>
    ''' <param name="stName">検索するCONTROLname</param>
    ''' <returns>見つかったControls()。見つからない場合はNULL</returns>
    ''' <remarks></remarks>
    Public Function FindControl(ByVal hParent As Control, ByVal stName As String) As Control

        '子コントロール毎に調べる
        For Each c As Control In hParent.Controls
            If c.HasChildren Then
                Dim r As Control = FindControl(c, stName) 'コントロールハンドルを取得
                If r IsNot Nothing Then
                    Return r '見つかったControl()を返す
                End If
            End If
            If c.Name = stName Then
                Return c '見つかった
            End If
        Next
        Return Nothing '見つからなかった
    End Function

#Region " API宣言 "
    ''' <summary>
    ''' Declarations marked Auto choose the Unicode or ANSI entry point at run time, while
    ''' FindWindow and FindWindowEx name the ANSI exports explicitly.
    ''' </summary>
    Declare Auto Function GetWindowTextLength Lib "user32" Alias "GetWindowTextLength" (ByVal hwnd As IntPtr) As Integer
    Declare Function GetForegroundWindow Lib "user32" Alias "GetForegroundWindow" () As IntPtr

    Declare Function FindWindow Lib "user32.dll" Alias "FindWindowA" _
          (ByVal lpClassName As String, _
           ByVal lpWindowName As String) As IntPtr

    <DllImport("User32.dll", CharSet:=CharSet.Auto)> _
    Public Function GetWindowText(ByVal hwnd As IntPtr, ByVal lpString As StringBuilder, ByVal cch As Integer) As Integer
    End Function

    Declare Auto Function SendMessage Lib "user32" Alias "SendMessage" (ByVal hwnd As IntPtr, ByVal msg As Integer, ByVal wparam As IntPtr, ByVal lparam As IntPtr) As Integer
    Declare Function GetSystemMetrics Lib "user32" Alias "GetSystemMetrics" (ByVal nIndex As Integer) As Integer
    ''' <summary>
    ''' user32 has no such export: the control's form scrolls it into view.
    ''' </summary>
    Sub ScrollControlIntoView(ByVal activeControl As System.Windows.Forms.Control)
        activeControl.FindForm().ScrollControlIntoView(activeControl)
    End Sub
    Declare Function GetDC Lib "user32" (ByVal hwnd As IntPtr) As IntPtr
    Declare Function GetWindowDC Lib "user32" (ByVal hwnd As IntPtr) As IntPtr
    Declare Function GetPixel Lib "gdi32" (ByVal hdc As IntPtr, ByVal nXPos As Integer, ByVal nYPos As Integer) As Integer
    ''' <summary>
    ''' Each device context obtained from GetDC or GetWindowDC is returned here, together with the
    ''' same window handle.
    ''' </summary>
    Declare Function ReleaseDC Lib "user32" (ByVal hwnd As IntPtr, ByVal hdc As IntPtr) As IntPtr

#Region " 画面キャプチャー用 "
    'Windows API関数
    Declare Function FindWindowEx Lib "user32.dll" Alias "FindWindowExA" (ByVal hwndParent As Int32, _
        ByVal hwndChildAfter As Int32, ByVal lpszClass As String, ByVal lpszWindow As String) As Int32

    ''' <summary>
    ''' dwRop is the raster operation applied when pixels are copied from the source DC to the
    ''' destination DC.
    ''' </summary>
    Declare Function BitBlt Lib "gdi32.dll" (ByVal hDestDC As IntPtr, ByVal x As Int32, _
        ByVal y As Int32, ByVal nWidth As Int32, ByVal nHeight As Int32, ByVal hSrcDC As IntPtr, _
        ByVal xSrc As Int32, ByVal ySrc As Int32, ByVal dwRop As Int32) As Int32

#End Region 'win32API宣言


#End Region

#Region " キー・マウス操作API宣言 "

#Region " キー・マウス操作API"
    ''' <summary>
    ''' The caller must set cbSize to the size of CURSORINFO before this call, or it fails.
    ''' </summary>
    Declare Function GetCursorInfo Lib "user32" (ByRef pci As CURSORINFO) As Boolean
    Declare Function GetAsyncKeyState Lib "user32.dll" (ByVal vKey As Integer) As Short
    ''' <summary>
    ''' VB structures keep their fields in declared order by default, which matches the native
    ''' layout these APIs expect.
    ''' </summary>
    Structure CURSORINFO
        Dim cbSize As UInt32            ' DWORD 
        Dim flags As UInt32             ' DWORD 
        Dim hCursor As IntPtr           ' HCURSOR 
        Dim ptScreenPos As POINT        ' POINT 
    End Structure

    Structure POINT
        Dim x As Integer                ' LONG 
        Dim y As Integer                ' LONG 
    End Structure

    Public Declare Function mouse_event Lib "user32.dll" (ByVal dwFlags As Integer, ByVal dx As Integer, _
dy As Integer, ByVal cButtons As Integer, ByVal dwExtraInfo As Integer) As Integer
    Declare Function SetCursorPos Lib "user32" (ByVal x As Integer, ByVal y As Integer) As Integer
    ''' <summary>
    ''' cbsize is the size of one INPUT; ByRef passes a single structure, so nInputs is 1.
    ''' </summary>
    Public Declare Function SendInput Lib "user32" (ByVal nInputs As Integer, ByRef pInputs As INPUT, ByVal cbsize As Integer) As Integer
    ''' <summary>
    ''' Carries only the mouse member, so it can describe mouse input only.
    ''' </summary>
    Public Structure INPUT
        Dim type As Integer
        Dim mi As MOUSEINPUT
    End Structure
    Public Structure MOUSEINPUT
        Dim dx As Integer
        Dim dy As Integer
        Dim mouseData As Integer
        Dim dwFlags As Integer
        Dim time As Integer
        Dim dwExtraInfo As IntPtr
    End Structure
    ''' <summary>
    ''' Milliseconds since Windows started, as a 32-bit value that wraps around.
    ''' </summary>
    Declare Function timeGetTime Lib "winmm.dll" () As Integer

#End Region

#End Region

End Module
