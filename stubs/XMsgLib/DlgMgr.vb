' Stand-in for XMsgLib, the outside "Extended MessageBox" library that no registry serves.
' It keeps the message font and colour it is given; message boxes stay the plain Windows Forms ones.
Namespace Dlg
    Public Class DlgMgr
        Public Shared MessageFontName As String
        Public Shared MessageFontSize As Single
        Public Shared MessageFontStyle As Integer()
        Public Shared MessageFontColor As System.Drawing.Color
        Public Shared DlgMonitorEnabled As Boolean

        Public Shared Sub AssignMessageFont(ByVal fontName As String, ByVal fontSize As Single, ByVal bold As Integer, ByVal italic As Integer, ByVal underline As Integer, ByVal strikeout As Integer, ByVal charSet As Integer)
            MessageFontName = fontName
            MessageFontSize = fontSize
            MessageFontStyle = New Integer() {bold, italic, underline, strikeout, charSet}
        End Sub
    End Class
End Namespace
