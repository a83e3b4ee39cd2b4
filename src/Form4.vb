''' <summary>
''' Form4 is the step between Form3 and Form5, placed inside Form1 to the right of the Form2 sidebar
''' at 600 by 750, with Button1 (forward) anchored bottom right at 750 - 140 = 610 and Button3
''' (back) bottom left at 750 - 730 = 20. Each button hides Form4 rather than closing it, so typed
''' values stay, and shows the neighbour step. Because a hidden form's Load does not run again on a
''' later Show, each handler re-applies the size and place and blackens only that step's sidebar
''' label.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Top = Form2.Top
        Me.Left = Form2.Width + 10
        Me.Height = 600
        Me.Width = 750
        Button1.Top = Me.Height - 60
        Button1.Left = Me.Width - 140
        Button3.Top = Me.Height - 60
        Button3.Left = Me.Width - 730
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Hide()
        Form3.MdiParent = Form1
        Form3.Show()
        Form3.Top = Form2.Top
        Form3.Left = Form2.Width + 10
        Form3.Height = 600
        Form3.Width = 750
        Form2.lblPatDat.ForeColor = Color.Black
        Form2.lblCGM.ForeColor = Color.Gray
        Form2.lblAnamnese.ForeColor = Color.Gray
        Form2.lblGrund.ForeColor = Color.Gray
        Form2.lblZiel.ForeColor = Color.Gray
        Form2.lblText.ForeColor = Color.Gray
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        Form5.MdiParent = Form1
        Form5.Show()
        Form5.Top = Form2.Top
        Form5.Left = Form2.Width + 10
        Form5.Height = 600
        Form5.Width = 750
        Form2.lblPatDat.ForeColor = Color.Gray
        Form2.lblCGM.ForeColor = Color.Gray
        Form2.lblAnamnese.ForeColor = Color.Black
        Form2.lblGrund.ForeColor = Color.Gray
        Form2.lblZiel.ForeColor = Color.Gray
        Form2.lblText.ForeColor = Color.Gray
    End Sub
End Class
