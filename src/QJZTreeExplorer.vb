Imports DevComponents.DotNetBar

''' <summary>
''' TreeView subclass, so node storage and drawing come from the Windows Forms base.
''' </summary>
Public Class QJZTreeExplorer
    Inherits System.Windows.Forms.TreeView

    ''' <summary>Starts at the user's folder; each node's Name is its folder's path.</summary>
    Public Sub New()
        AddFolder(Nodes, Environment.GetFolderPath(Environment.SpecialFolder.UserProfile))
    End Sub

    ''' <summary>Adds a folder's node with a placeholder child, so that it can open.</summary>
    Private Sub AddFolder(ByVal parent As TreeNodeCollection, ByVal path As String)
        parent.Add(path, System.IO.Path.GetFileName(path)).Nodes.Add("")
    End Sub

    ''' <summary>Opening a folder for the first time lists its subfolders.</summary>
    Protected Overrides Sub OnBeforeExpand(ByVal e As TreeViewCancelEventArgs)
        If e.Node.Nodes.Count = 1 AndAlso e.Node.Nodes(0).Name = "" Then
            e.Node.Nodes.Clear()
            Dim folders = System.IO.Directory.GetDirectories(e.Node.Name)
            Array.Sort(folders)
            For Each folder In folders
                AddFolder(e.Node.Nodes, folder)
            Next
        End If
        MyBase.OnBeforeExpand(e)
    End Sub
End Class
