Namespace Global.psbpy
    ''' <summary>Date and grid helpers that the forms place on themselves as a component.</summary>
    Public Class Psbpy
        Inherits System.ComponentModel.Component

        ''' <summary>The first day of the month of a date text.</summary>
        Public Function FirstMonthDay(ByVal day As String) As Date
            Dim d As Date = CDate(day)
            Return New Date(d.Year, d.Month, 1)
        End Function

        ''' <summary>The last day of the month of a date text.</summary>
        Public Function LastMonthDay(ByVal day As String) As Date
            Return FirstMonthDay(day).AddMonths(1).AddDays(-1)
        End Function

        ''' <summary>A loaded grid is for reading: its rows change only through the form's own buttons.</summary>
        Public Sub AccessPowerReadafterLoading_Grid(ByVal grid As DataGridView)
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
        End Sub
    End Class
End Namespace
