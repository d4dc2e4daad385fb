''' <summary>
''' Holds only state: a Friend ShareClass.KH reference, an old-user flag, and a saved date with two
''' saved strings.
''' </summary>
Public Class Form_PDZD
    Friend CUKH As ShareClass.KH
    Dim isOldUser As Boolean  '标记是否为“OLD”用户


    Dim savedDate As DateTime
    Dim savedText1 As String
    Dim savedText2 As String
End Class
