''' <summary>
''' An Office2007-style DotNetBar form exposing a flag, an XML document and a string to other code,
''' with psbillingX.Startup run once first.
''' </summary>
Public Class Form_DanJu
    Inherits DevComponents.DotNetBar.Office2007Form
    Friend MD As Boolean
    Friend tmpXML As Xml.XmlDocument
    Friend BT As String

    Shared Sub New()
        psbillingX.Startup()
    End Sub

End Class
