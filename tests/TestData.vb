Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Points the program at a data folder of the tests' own, before anything starts it.</summary>
Public Module TestData
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "psbtests-" + Guid.NewGuid().ToString("N"))

    Public Sub Prepare()
        If ShareClass.DBfileName IsNot Nothing Then Return
        Directory.CreateDirectory(Folder)
        ShareClass.configXML = Path.Combine(Folder, "config.xml")
        ShareClass.configINI = Path.Combine(Folder, "user.ini")
        ShareClass.DBfileName = Path.Combine(Folder, "test.db")
        psbillingX.Startup()
    End Sub
End Module
