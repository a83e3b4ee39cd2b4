''' <summary>
''' Form3's insurer picker and the doctor's details that it keeps in Arzt.rtf.
''' </summary>
Public Class PatientPageTests

    ''' <summary>
    ''' Button2 opens the picker GroupBox7, Button18 takes its address over into TextBox6 and
    ''' Button19 closes it without change.
    ''' </summary>
    <Fact>
    Sub InsurerPickerFillsAndTakesOverTheAddress()
        OpenPatientPage()
        With MyProject.Forms.Form3
            .TextBox6.Text = "von Hand"
            .Button2.PerformClick()
            Assert.True(.GroupBox7.Visible)
            .ListBox1.SelectedIndex = 0
            .Button18.PerformClick()
            Assert.False(.GroupBox7.Visible)
            ' With the first group chosen and no insurer, TextBox7 is empty, so taking over clears
            ' the hand-typed address.
            Assert.Equal("", .TextBox6.Text)

            .Button2.PerformClick()
            Assert.Equal(14, .ListBox2.Items.Count)
            .ListBox2.SelectedItem = "AOK Bremen-Bremerhaven"
            ' The list entry and the address differ ("-" against "/"), so the address comes from a
            ' lookup, not the list text.
            Assert.Equal("AOK Bremen/Bremerhaven" & vbCrLf & "Bürgermeister-Smidt-Str. 95" & vbCrLf & "28195 Bremen", .TextBox7.Text)
            .Button18.PerformClick()
            Assert.Equal(.TextBox7.Text, .TextBox6.Text)

            .Button2.PerformClick()
            .ListBox1.SelectedIndex = 4
            ' Group index 4 narrows ListBox2 to one insurer.
            Assert.Equal(New Object() {"Knappschaft"}, .ListBox2.Items.Cast(Of Object)())
            .ListBox2.SelectedIndex = 0
            .Button19.PerformClick()
            Assert.False(.GroupBox7.Visible)
            ' Button19 leaves TextBox6 with the address taken over earlier.
            Assert.StartsWith("AOK Bremen/Bremerhaven", .TextBox6.Text)
        End With
    End Sub

    <Fact>
    Sub DoctorsDetailsAreSavedAndReadBackOnTheNextStart()
        OpenPatientPage()
        MyProject.Forms.Form3.RichTextBox2.Text = "Dr. med. Arzt"
        ' Button5 writes RichTextBox2 to Arzt.rtf in RTF and confirms with a message box.
        Assert.Equal("Die Arzt-Daten wurden erfolgreich gespeichert.", AnswerMessageBox(Sub() MyProject.Forms.Form3.Button5.PerformClick()))
        Assert.StartsWith("{\rtf", IO.File.ReadAllText(ArztFile))

        StartProgram()
        ' New instances read the box back from the file; TrimEnd allows a trailing line break from
        ' loading.
        Assert.Equal("Dr. med. Arzt", MyProject.Forms.Form3.RichTextBox2.Text.TrimEnd())
    End Sub

    <Fact>
    Sub MissingDoctorsFileShowsTheErrorAndLeavesTheBoxEmpty()
        IO.File.Delete(ArztFile)
        ' Without the file, starting shows a message naming Arzt.rtf and leaves the box empty.
        Assert.Contains("Arzt.rtf", AnswerMessageBox(AddressOf StartProgram))
        Assert.Equal("", MyProject.Forms.Form3.RichTextBox2.Text)
    End Sub
End Class
