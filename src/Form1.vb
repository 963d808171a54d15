''' <summary>
''' Ten-character quick password drawn from upper case, lower case and digits.
''' </summary>
Public Class Form1
    Inherits QuickPassword

    Public Sub New()
        MyBase.New(10, Form12.Upper & Form12.Lower & Form12.Digits)
    End Sub
End Class
