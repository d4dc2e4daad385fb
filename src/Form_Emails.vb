''' <summary>
''' Keeps private working state for the form: a run flag, two sets of Boolean option flags, text
''' fields, two DataTables and a counter. Clicking the Close button item closes the form.
''' </summary>
Public Class Form_Emails
    Private runFlag As Boolean
    Private xxOptions As Form_Emails.XXtmp
    Private qdOptions As Form_Emails.QDtmp
    Private text1 As String
    Private text2 As String
    Private text3 As String
    ''' <summary>
    ''' Both tables start as Nothing, so using either before it is assigned throws a
    ''' NullReferenceException.
    ''' </summary>
    Private table1 As System.Data.DataTable
    Private table2 As System.Data.DataTable
    Private text4 As String
    Private text5 As String
    Private text6 As String
    Private text7 As String
    ''' <summary>
    ''' Starts at 0, just as runFlag and every option flag start at False, until code assigns them.
    ''' </summary>
    Private counter As Integer

    Private Sub ButtonItem_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Groups two strings and an integer; as a Structure, it is copied whole on assignment.
    ''' </summary>
    Public Structure HB
        Public Emailx As String
        Public Etextx As String
        Public x As Integer
    End Structure

    ''' <summary>
    ''' A value type holding fourteen flags. Assigning it to or from qdOptions copies every flag, so
    ''' editing a copy leaves the field unchanged.
    ''' </summary>
    Public Structure QDtmp
        Public QD1 As Boolean
        Public QD2 As Boolean
        Public QD3 As Boolean
        Public QD4 As Boolean
        Public QD5 As Boolean
        Public QD6 As Boolean
        Public QD7 As Boolean
        Public QD8 As Boolean
        Public QD9 As Boolean
        Public QD10 As Boolean
        Public QD11 As Boolean
        Public QD12 As Boolean
        Public QD13 As Boolean
        Public QD14 As Boolean
    End Structure

    ''' <summary>
    ''' Follows the same copying rule as QDtmp, with thirteen flags; xxOptions holds one instance.
    ''' </summary>
    Public Structure XXtmp
        Public XX1 As Boolean
        Public XX2 As Boolean
        Public XX3 As Boolean
        Public XX4 As Boolean
        Public XX5 As Boolean
        Public XX6 As Boolean
        Public XX7 As Boolean
        Public XX8 As Boolean
        Public XX9 As Boolean
        Public XX10 As Boolean
        Public XX11 As Boolean
        Public XX12 As Boolean
        Public XX13 As Boolean
    End Structure

End Class
