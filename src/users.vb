Namespace Global.psbpy
    ''' <summary>The user who works with a form, and the form's reads of the data file.</summary>
    Public Class users
        Inherits System.ComponentModel.Component

        ''' <summary>The user whose name goes with what the form writes.</summary>
        Public Users As PSBillingTrial.ShareClass.QX

        ''' <summary>The user working now.</summary>
        Public ReadOnly Property Newusers As PSBillingTrial.ShareClass.QX
            Get
                Return PSBillingTrial.ShareClass.CuUser
            End Get
        End Property

        Public ReadOnly Property UserName As String
            Get
                Return Users.Name1
            End Get
        End Property

        ''' <summary>Makes sure the data file is there.</summary>
        Public Sub DBConnect()
            PSBillingTrial.psbillingX.Startup()
        End Sub

        ''' <summary>The rows of the table that meet the condition (which may end with an order).</summary>
        Public Function ReadData(ByVal table As String, ByVal condition As String) As ADODB.Recordset
            Return PSBillingTrial.psbillingX.ReadRecordset("select * from " + table + " where " + condition)
        End Function
    End Class
End Namespace
