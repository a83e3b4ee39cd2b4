''' <summary>
''' The wizard walked by its own "weiter" and "zurück" buttons, from Form3 to Form8 and back.
''' </summary>
Public Class StepTests

    <Fact>
    Sub WeiterAndZurueckWalkEveryStep()
        OpenPatientPage()
        With MyProject.Forms
            ' Forward is Button6 on Form3, Button1 on Form4 to Form6 and Button2 on Form7; back is
            ' Button3 throughout.
            .Form3.Button6.PerformClick()
            AssertStep(.Form4, .Form2.lblCGM)
            .Form4.Button1.PerformClick()
            AssertStep(.Form5, .Form2.lblAnamnese)
            .Form5.Button1.PerformClick()
            AssertStep(.Form6, .Form2.lblGrund)
            .Form6.Button1.PerformClick()
            AssertStep(.Form7, .Form2.lblZiel)
            .Form7.Button2.PerformClick()
            ' AssertStep counts two visible MDI children, so each click must hide the step it
            ' leaves.
            AssertStep(.Form8, .Form2.lblText)
            .Form8.Button3.PerformClick()
            AssertStep(.Form7, .Form2.lblZiel)
            .Form7.Button3.PerformClick()
            AssertStep(.Form6, .Form2.lblGrund)
            .Form6.Button3.PerformClick()
            AssertStep(.Form5, .Form2.lblAnamnese)
            .Form5.Button3.PerformClick()
            AssertStep(.Form4, .Form2.lblCGM)
            .Form4.Button3.PerformClick()
            AssertStep(.Form3, .Form2.lblPatDat)
        End With
    End Sub
End Class
