Imports DevComponents.DotNetBar
Imports System.Windows.Forms
Imports System.Runtime.InteropServices

Partial Friend Class MessageBoxDialogX

    ''' <summary>
    ''' m_Buttons keeps the MessageBoxButtons set the dialog was built for, alongside the style and
    ''' three flags.
    ''' </summary>
    Private m_Style As DevComponents.DotNetBar.eDotNetBarStyle
    Private m_Flag1 As Boolean
    Private m_Flag2 As Boolean
    Private m_Flag3 As Boolean
    Private m_Buttons As System.Windows.Forms.MessageBoxButtons

#Region "Icon"
    ''' <summary>
    ''' Declare binds to the user32 export of the same name; hdc and hIcon are raw Win32 handles.
    ''' </summary>
    Public Declare Function DrawIconEx Lib "user32" (ByVal hdc As Integer, ByVal xLeft As Integer, ByVal yTop As Integer, ByVal hIcon As Integer, ByVal cxWidth As Integer, ByVal cyWidth As Integer, ByVal istepIfAniCur As Integer, ByVal hbrFlickerFreeDraw As Integer, ByVal diFlags As Integer) As Integer

    ''' <summary>
    ''' EntryPoint names the user32 export explicitly. The UTF-16 text stays in user32's memory, so it
    ''' comes back as a pointer for Marshal.PtrToStringUni to read, never to free.
    ''' </summary>
    <DllImport("user32.dll", _
               SetLastError:=True, _
               CharSet:=CharSet.Unicode, _
               EntryPoint:="MB_GetString")> _
    Private Shared Function MB_GetString(ByVal wBtn As Integer) As IntPtr
    End Function

    Private Enum DialogBoxCommandId
        OK = 0
        Cancel = 1
        Abort = 2
        Retry = 3
        Ignore = 4
        Yes = 5
        No = 6
        Close = 7
        Help = 8
        TryAgain = 9
        ''' <summary>
        ''' The X suffix is needed because Continue is a Visual Basic keyword.
        ''' </summary>
        ContinueX = 10
    End Enum
#End Region '#############################################################################################

End Class
