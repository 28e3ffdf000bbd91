''' <summary>
''' Compares the text typed into the password box with a fixed constant and reports a match or a
''' mismatch in a message box, while a second button shows an about message.
''' </summary>
Public Class Form1
    Const Password = "p@55w0rd!"
    ''' <summary>
    ''' The = test needs an exact match with no trimming, so extra spaces around the input count as
    ''' wrong.
    ''' </summary>
    Private Sub btn_Chk_Click(sender As Object, e As EventArgs) Handles btn_Chk.Click
        'checking the password right !!
        If txt_Pwd.Text = Password Then
            MsgBox("Congratulations !", MsgBoxStyle.Information, "Correct!")
        Else
            MsgBox("Invalid password", MsgBoxStyle.Critical, "Error!")
        End If
    End Sub

    Private Sub btn_About_Click(sender As Object, e As EventArgs) Handles btn_About.Click
        ' The doubled quotes put quote marks around the series title, and vbCrLf starts a new line
        ' for the credit.
        MsgBox("Crack Me #1 for ""Demystifying dot NET reverse engineering"" series on InfoSec Institute." & vbCrLf & "By Sam Sample - www.author.example", MsgBoxStyle.Information, "Correct!")
    End Sub

End Class
