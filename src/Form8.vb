''' <summary>
''' Form8 is the last step and shows the written letter; it has no forward button, only Button3 at
''' the bottom left (20, 540). Clicking it hides Form8 and shows Form7 beside the sidebar, with
''' lblZiel as the one black label.
''' </summary>
Public Class Form8

    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Top = Form2.Top
        Me.Left = Form2.Width + 10
        Me.Height = 600
        Me.Width = 750
        Button3.Top = Me.Height - 60
        Button3.Left = Me.Width - 730
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Hide()
        Form7.MdiParent = Form1
        Form7.Show()
        Form7.Top = Form2.Top
        Form7.Left = Form2.Width + 10
        Form7.Height = 600
        Form7.Width = 750
        Form2.lblPatDat.ForeColor = Color.Gray
        Form2.lblCGM.ForeColor = Color.Gray
        Form2.lblAnamnese.ForeColor = Color.Gray
        Form2.lblGrund.ForeColor = Color.Gray
        Form2.lblZiel.ForeColor = Color.Black
        Form2.lblText.ForeColor = Color.Gray
    End Sub
End Class
