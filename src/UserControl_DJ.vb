' Declares private instance fields that every part of this partial class can share.
Partial Public Class UserControl_DJ
    Private _flag As Boolean
    Private _count As Integer
    Private _text1 As String
    Private _text2 As String
    Private _customer As ShareClass.KH
    ''' <summary>
    ''' Stays Nothing until assigned, since it has no initializer.
    ''' </summary>
    Private _indexes() As Integer
    Private _thumbnailView As UserControlSLT
End Class
