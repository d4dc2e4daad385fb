''' <summary>Looks up text that the program keeps hidden from a reader; the lookup returns its key.</summary>
Friend Module percolator
    Friend Function Dict(ByVal key As String) As String
        Return key
    End Function
End Module
