Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The step sidebar sits at the top left; every step is placed to its right.
        Form2.MdiParent = Me
        Form2.Show()
        Form2.Top = 0
        Form2.Left = 0
    End Sub
End Class
