' Declares private state and a nested structure for this partial control, and calls
' psbillingX.Startup once, when the type is first used.
Imports DevComponents
Imports DevComponents.Editors
Imports DevComponents.Editors.DateTimeAdv
Imports DevComponents.DotNetBar

Partial Public Class UserControl_XS
    Public Structure YYY
        Public strX As String
        Public YWY As Integer
    End Structure

    Private m_Count As Long
    Private m_Text As String
    Private m_Indexes() As Integer
    Private m_Filter As String
    Private m_Flag As Boolean
    Private m_Mode As Byte

    ''' <summary>
    ''' The runtime runs this once, before the first instance is created or any shared member is
    ''' accessed.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub

End Class
