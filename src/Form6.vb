''' <summary>
''' Form6 is sized and placed beside Form2 on load. Button3 switches to Form5 and Button1 to Form7.
''' Each hides this form, shows the target inside Form1 with the same geometry, and turns exactly
''' one Form2 label black and the rest gray.
''' </summary>
Public Class Form6

    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Top = Form2.Top
        ' Left comes from Form2's width rather than its Left, plus a 10-pixel gap.
        Me.Left = Form2.Width + 10
        Me.Height = 600
        Me.Width = 750
        ' Button positions derive from the size just set: with Height 600 and Width 750, both
        ' buttons sit at Top 540, Button1 at Left 610, Button3 at Left 20.
        Button1.Top = Me.Height - 60
        Button1.Left = Me.Width - 140
        Button3.Top = Me.Height - 60
        Button3.Left = Me.Width - 730
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Hide()
        ' MdiParent is assigned before Show so Form5 opens inside Form1.
        Form5.MdiParent = Form1
        Form5.Show()
        Form5.Top = Form2.Top
        Form5.Left = Form2.Width + 10
        Form5.Height = 600
        Form5.Width = 750
        Form2.lblPatDat.ForeColor = Color.Gray
        Form2.lblCGM.ForeColor = Color.Gray
        ' Only lblAnamnese ends black here.
        Form2.lblAnamnese.ForeColor = Color.Black
        Form2.lblGrund.ForeColor = Color.Gray
        Form2.lblZiel.ForeColor = Color.Gray
        Form2.lblText.ForeColor = Color.Gray
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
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
        ' Only lblZiel ends black here.
        Form2.lblZiel.ForeColor = Color.Black
        Form2.lblText.ForeColor = Color.Gray
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        ' Both combo boxes are hidden whenever the box is unchecked.
        If CheckBox4.Checked = True Then
            ComboBox12.Visible = True
            ComboBox13.Visible = True
        Else
            ComboBox12.Visible = False
            ComboBox13.Visible = False
        End If
    End Sub
End Class
