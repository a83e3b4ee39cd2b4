''' <summary>
''' On load, sets the form 600 tall and stacks six labels 40 apart from 200 to 400; Button1 shows
''' Form3 inside Form1.
''' </summary>
Public Class Form2
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Height = 600
        lblPatDat.Top = 200
        lblCGM.Top = 240
        lblAnamnese.Top = 280
        lblGrund.Top = 320
        lblZiel.Top = 360
        lblText.Top = 400
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form3.MdiParent = Form1
        Form3.Show()

        ' Disabled after the first click, so this button shows Form3 only once.
        Button1.Enabled = False
    End Sub


End Class
