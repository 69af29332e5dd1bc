''' <summary>
''' On load, runs the six self-checks of Module2 in order and stops at the first one that returns
''' nonzero. If a check fails, its code is shown in TextBox4. After that, leaving any of the three
''' input boxes or clicking TextBox4 derives a password from their texts and writes it to TextBox4,
''' which replaces any error code.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ret As Integer = WindowsApplication1.Module2.Test1
        If ret = 0 Then
            ret = WindowsApplication1.Module2.Test2
            If ret = 0 Then
                ret = WindowsApplication1.Module2.Test3
                If ret = 0 Then
                    ret = WindowsApplication1.Module2.Test4
                    If ret = 0 Then
                        ret = WindowsApplication1.Module2.Test5
                        If ret = 0 Then
                            ret = WindowsApplication1.Module2.Test6
                        End If
                    End If
                End If
            End If
        End If
        ' A zero means every check passed, so TextBox4 keeps its initial text.
        If ret <> 0 Then
            TextBox4.Text = ret.ToString
        End If
    End Sub

#Region "output password"
    Private Sub TextBox1_Leave(sender As Object, e As EventArgs) Handles TextBox1.Leave
        outputPassword()
    End Sub

    Private Sub TextBox2_Leave(sender As Object, e As EventArgs) Handles TextBox2.Leave
        outputPassword()
    End Sub

    Private Sub TextBox3_Leave(sender As Object, e As EventArgs) Handles TextBox3.Leave
        outputPassword()
    End Sub

    Private Sub TextBox4_Click(sender As Object, e As EventArgs) Handles TextBox4.Click
        outputPassword()
    End Sub

    Private Sub outputPassword()
        ' The texts are passed in reverse box order, TextBox3 first. The order matters because the
        ' three are hashed as one concatenated stream.
        TextBox4.Text = getPassWordFrom3Strings(TextBox3.Text, TextBox2.Text, TextBox1.Text)
    End Sub
#End Region

End Class
