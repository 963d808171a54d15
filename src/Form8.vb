''' <summary>
''' The super password: 30 characters that include Form12's special characters.
''' </summary>
Public Class Form8
    Inherits QuickPassword

    Public Sub New()
        MyBase.New(30, Form12.Upper & Form12.Lower & Form12.Digits & Form12.Special)
    End Sub
End Class
