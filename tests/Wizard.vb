''' <summary>
''' Opens the program's own windows for a test, clicks through its steps and answers its message
''' boxes. Under the runner, Application.StartupPath is the runner's folder, where Form3 looks
''' for Arzt.rtf.
''' </summary>
Module Wizard

    ReadOnly Property ArztFile As String
        Get
            Return IO.Path.Combine(Application.StartupPath, "Arzt.rtf")
        End Get
    End Property

    ''' <summary>Disposes every default instance, so the next use makes a new one.</summary>
    Sub CloseAll()
        With MyProject.Forms
            .Form8 = Nothing : .Form7 = Nothing : .Form6 = Nothing : .Form5 = Nothing
            .Form4 = Nothing : .Form3 = Nothing : .Form2 = Nothing : .Form1 = Nothing
        End With
    End Sub

    ''' <summary>Starts anew as the program does and clicks "Neuen CGM-Antrag erstellen".</summary>
    Sub StartProgram()
        CloseAll()
        MyProject.Forms.Form1.Show()
        MyProject.Forms.Form2.Button1.PerformClick()
    End Sub

    ''' <summary>The same, with the program's own empty Arzt.rtf beside the runner.</summary>
    Sub OpenPatientPage()
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Arzt.rtf"), ArztFile, True)
        StartProgram()
    End Sub

    ''' <summary>Walks from Form3 to Form7 by each step's "weiter".</summary>
    Sub WalkToTargets()
        With MyProject.Forms
            .Form3.Button6.PerformClick()
            .Form4.Button1.PerformClick()
            .Form5.Button1.PerformClick()
            .Form6.Button1.PerformClick()
        End With
    End Sub

    ''' <summary>Form7's "weiter"; returns the letter that it writes into Form8.</summary>
    Function WriteLetter() As String
        MyProject.Forms.Form7.Button2.PerformClick()
        Return MyProject.Forms.Form8.TextBox1.Text
    End Function

    ''' <summary>The page is shown inside Form1 beside the sidebar, and its label alone is black.</summary>
    Sub AssertStep(page As Form, label As Label)
        With MyProject.Forms
            Assert.True(page.Visible)
            Assert.Same(.Form1, page.MdiParent)
            Assert.Equal(.Form2.Width + 10, page.Left)
            Assert.Equal(2, .Form1.MdiChildren.Count(Function(f) f.Visible))
            For Each l In New Label() {.Form2.lblPatDat, .Form2.lblCGM, .Form2.lblAnamnese, .Form2.lblGrund, .Form2.lblZiel, .Form2.lblText}
                Assert.Equal(If(l Is label, Color.Black, Color.Gray), l.ForeColor)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Runs the action while a timer closes the first message box that it shows; returns that
    ''' box's text, or Nothing when none was shown.
    ''' </summary>
    Function AnswerMessageBox(action As Action) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box.GetType().Name = "MessageBoxForm" Then
                        timer.Stop()
                        text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                        box.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return text
    End Function
End Module
