' Imports namespaces including mshtml, System.Management, OleDb and JRO; the class body declares
' nothing.
Imports psbillingX
Imports mshtml
Imports System.Management
Imports DevComponents.DotNetBar
Imports System.Data.OleDb
Imports JRO

Public Class Form_YouJian

    
End Class
