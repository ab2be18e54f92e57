''' <summary>
''' A two-button message dialog: the first button answers Yes and the second No.
''' </summary>
Public Class frmmessage1
    Public title1 As String
    Public MessageText As String
    Public FirstButtonText As String
    Public SecondButtonText As String

    Public Sub settext1()
        Me.Text = title1
        Label1.Text = MessageText
        Button1.Text = FirstButtonText
        Button2.Text = SecondButtonText
    End Sub
End Class
