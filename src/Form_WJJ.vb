' Shows the files of the folder picked in a tree view as rows in a sortable list view. Picking a
' tree node triggers a reload of the list, and the shared constructor runs a startup call before
' any form exists.
Imports DevComponents.DotNetBar
Imports System
Imports System.Data.OleDb
Imports System.Environment
Imports psb_lib.files

Partial Class Form_WJJ
    Friend Business As DataTable
    Friend Specifications As DataTable
    Friend Price As DataTable
    Friend PriceI As DataTable
    Friend MeasurementUnit As DataTable
    Friend YW_KHLX As Boolean
    Friend CKH As ShareClass.KH
    Friend DataGridX As DataGridViewQJZ
    Structure Work
        Dim Size As Integer
        Dim PictPath As String
    End Structure
    Structure BFBx
        Dim x As Integer
        Dim y As Integer
    End Structure
    Private JHmt As DataTable
    Private HB As Double
    Private RowIndex As Integer
    Private oSearchBoxVisible As Boolean
    Private Picturecount As Integer
    Private ViewMode As Integer
    Private RowHeight As Integer
    Private oColumnSorter As ListViewColumnSorter
    Private ViewChanged As Boolean
    Private NewPath As String
    Private GetPath As String
    Private Complete As String
    Structure XC
        Dim A As Integer
        Dim B As Integer
        Dim C As String
    End Structure
    ''' <summary>
    ''' The list is rebuilt on every selection, so it always matches the node picked last.
    ''' </summary>
    Private Sub QjzTreeExplorerX_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles QjzTreeExplorerX.AfterSelect
        LoadListView()
    End Sub

    Public Sub New()
        InitializeComponent()
        ' The sorter is attached once here, and the list view orders its items through it.
        oColumnSorter = New ListViewColumnSorter
        QjzListViewX.ListViewItemSorter = oColumnSorter
    End Sub

    ''' <summary>Lists the files of the folder selected in the tree.</summary>
    Private Sub LoadListView()
        QjzListViewX.Items.Clear()
        ' The node's Name must hold a folder path. GetFiles lists only that folder's own files,
        ' not subfolders, and throws if the folder is missing.
        For Each f In New System.IO.DirectoryInfo(QjzTreeExplorerX.SelectedNode.Name).GetFiles()
            ' Size is raw bytes as text, so a 1536-byte file shows "1536".
            QjzListViewX.Items.Add(New ListViewItem(New String() {f.Name, f.Length.ToString, f.LastWriteTime.ToString}))
        Next
    End Sub
    ''' <summary>
    ''' Runs once before the first instance or shared member use, so Startup precedes every form.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub
End Class
