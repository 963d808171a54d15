''' <summary>
''' Twenty-character quick password from upper case, lower case and digits.
''' </summary>
Public Class Form7
    Inherits QuickPassword

    Public Sub New()
        MyBase.New(20, Form12.Upper & Form12.Lower & Form12.Digits)
    End Sub
End Class
