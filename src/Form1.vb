Partial Public Class Form1

    Private Sub Form1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Uppercasing lets a typed "w" and "W" both match, because each Keys letter value equals
        ' its uppercase character code: Keys.W is 87, which is "W".
        Select Case Char.ToUpper(e.KeyChar)
            Case Chr(Keys.W)

            Case Chr(Keys.S)

            Case Chr(Keys.A)

            Case Chr(Keys.D)

        End Select
    End Sub
    Private Sub Form1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown

    End Sub
End Class
