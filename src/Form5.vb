''' <summary>
''' Form5 is the step between Form4 and Form6, laid out like the other steps: placed 10 pixels right
''' of the Form2 sidebar, sized 600 by 750, with Button1 at bottom right and Button3 at bottom left.
''' Button3 hides it and shows Form4 with lblCGM black, and Button1 shows Form6 with lblGrund black.
''' The other five labels turn gray. Size and place are set again after each Show because Load fires
''' only on the first showing of a default instance.
''' </summary>
Public Class Form5

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        Form4.MdiParent = Form1
        Form4.Show()
        Form4.Top = Form2.Top
        Form4.Left = Form2.Width + 10
        Form4.Height = 600
        Form4.Width = 750
        Form2.lblPatDat.ForeColor = Color.Gray
        Form2.lblCGM.ForeColor = Color.Black
        Form2.lblAnamnese.ForeColor = Color.Gray
        Form2.lblGrund.ForeColor = Color.Gray
        Form2.lblZiel.ForeColor = Color.Gray
        Form2.lblText.ForeColor = Color.Gray
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        Form6.MdiParent = Form1
        Form6.Show()
        Form6.Top = Form2.Top
        Form6.Left = Form2.Width + 10
        Form6.Height = 600
        Form6.Width = 750
        Form2.lblPatDat.ForeColor = Color.Gray
        Form2.lblCGM.ForeColor = Color.Gray
        Form2.lblAnamnese.ForeColor = Color.Gray
        Form2.lblGrund.ForeColor = Color.Black
        Form2.lblZiel.ForeColor = Color.Gray
        Form2.lblText.ForeColor = Color.Gray
    End Sub
End Class
