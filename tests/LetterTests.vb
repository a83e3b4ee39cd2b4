''' <summary>
''' The letter that Form7's "weiter" writes into Form8.TextBox1 from what was typed into Form3 to
''' Form7.
''' </summary>
Public Class LetterTests

    Private Shared ReadOnly NL As String = vbCrLf

    ''' <summary>A man on ICT, with a basal insulin, a training date and two attachments.</summary>
    <Fact>
    Sub LetterForAPatientOnIct()
        ' Starting anew replaces every default instance, so no value typed in an earlier test
        ' reaches this letter.
        OpenPatientPage()
        With MyProject.Forms
            .Form3.txtName.Text = "Muster"
            .Form3.txtVorname.Text = "Max"
            .Form3.txtGebdat.Text = "01.02.1990"
            .Form3.txtStrasse.Text = "Hauptstr. 1"
            .Form3.txtOrt.Text = "12345 Berlin"
            .Form3.TextBox6.Text = "AOK Bayern" & NL & "Carl-Wery-Str. 28" & NL & "81739 München"
            .Form3.ComboBox1.Text = "besucht die Grundschule."
            .Form3.RichTextBox2.Text = "Dr. med. Arzt" & vbLf & "Praxisweg 2"
            .Form4.ComboBox2.Text = "System X"
            .Form4.txtEmpf.Text = "Empfänger X"
            .Form4.txtSens.Text = "Sensor X"
            .Form4.txtTrans.Text = "Transmitter X"
            .Form5.ComboBox4.Text = "Typ-1"
            .Form5.TextBox5.Text = "- Zöliakie"
            ' The month box holds "03/" with its slash and the year box "2001"; the letter joins
            ' them to "03/2001" without a separator.
            .Form5.ComboBox5.Text = "03/" : .Form5.ComboBox6.Text = "2001"
            .Form5.ComboBox9.Text = "04/" : .Form5.ComboBox8.Text = "2002"
            .Form5.ComboBox10.Text = "ICT"
            .Form5.ComboBox7.Text = "ja"
            .Form5.ComboBox11.Text = "Humalog"
            .Form5.TextBox2.Text = "1" : .Form5.TextBox1.Text = "2" : .Form5.TextBox6.Text = "3" : .Form5.TextBox7.Text = "4"
            .Form5.TextBox3.Text = "5" : .Form5.TextBox8.Text = "6" : .Form5.TextBox9.Text = "7" : .Form5.TextBox10.Text = "8"
            .Form5.TextBox4.Text = "6,5"
            .Form5.ComboBox1.Text = "Lantus" : .Form5.TextBox11.Text = "12"
            .Form5.CheckBox23.Checked = True
            .Form5.CheckBox26.Checked = True
            .Form5.ComboBox14.Text = "05/" : .Form5.ComboBox15.Text = "2019"
            .Form6.CheckBox1.Checked = True
            .Form7.CheckBox20.Checked = True
            .Form7.CheckBox22.Checked = True
            ' Values are typed straight into the hidden steps; the walk is still needed because
            ' WriteLetter clicks Form7's button, which must be reached.
            WalkToTargets()
            Dim letter = WriteLetter()

            ' The doctor's block is followed by a line end and two blank lines, and "An die "
            ' keeps its trailing space before the insurer's three lines.
            Assert.StartsWith("Dr. med. Arzt" & NL & "Praxisweg 2" & NL & NL & NL & "An die " & NL & "AOK Bayern" & NL & "Carl-Wery-Str. 28" & NL & "81739 München" & NL, letter)
            Assert.Contains("Patient: Muster, Max, geboren am 01.02.1990" & NL & "wohnhaft: Hauptstr. 1, 12345 Berlin" & NL, letter)
            Assert.Contains("Diagnosen: - Typ-1-Diabetes" & NL & "- Zöliakie" & NL, letter)
            ' Default male form gives "dem ... Patienten"; "ICT" is spelled out, and ComboBox7
            ' "ja" adds the DMP sentence, which is missing with "nein" in the next test.
            Assert.Contains("bei dem oben genannten Patienten ist seit 03/2001 ein Typ-1-Diabetes bekannt. Die Behandlung erfolgt seit 04/2002 mit einer intensivierten konventionellen Insulintherapie. Der Patient besucht die Grundschule. Er wird im Rahmen des DMP betreut." & NL, letter)
            Assert.Contains("Bei dem Patienten besteht die Indikation", letter)
            Assert.Contains("da trotz intensivierter konventioneller Insulintherapie (ICT) mit mehreren dosisadaptierten Insulininjektionen täglich", letter)
            Assert.Contains("Der Patient hat häufige schwere Hypoglykämien mit Fremdhilfe. ", letter)
            Assert.Contains("Aktuelle Therapie: ICT" & NL & "Humalog (Früh - Mittag - Abend - Nacht)" & NL & "BE-Faktor: 1 - 2 - 3 - 4 IE/BE" & NL & "Korrektur-Faktor: 5 - 6 - 7 - 8 mmol/l / 1 IE" & NL & "Korrektur-Ziel: 6,5 mmol/l" & NL & "Basal-Insulin: Lantus 12 IE" & NL, letter)
            ' CheckBox23 and CheckBox26 give these two phrases with their double spaces; the
            ' training sentence needs both ComboBox14 and ComboBox15.
            Assert.Contains("Zur Therapieoptimierung wurden  BE-Faktoren und Korrektur-Faktoren angepasst,  das Therapieregime geändert. Die letzte strukturierte Schulung erfolgte 05/2019. ", letter)
            ' No target is typed here, so these are the values Form7 starts with.
            Assert.Contains("Individuelle Zielwerte: (8:00 - 12:00 - 19:00 - 22:00 Uhr)" & NL & "präprandialer BZ: 6,0 - 6,0 - 6,0 - 6,0 mmol/l" & NL & "postprandialer BZ: 8,0 - 8,0 - 8,0 - 8,0 mmol/l" & NL & "Ziel-HbA1c: 7,0 %" & NL, letter)
            Assert.Contains("Real-Time-Messsystem System X mit dem Empfänger X sowie das Verbrauchsmaterial (Sensor X, Transmitter X) beantragt. ", letter)
            ' CheckBox20 and CheckBox22 of Form7 give the two attachment lines after the greeting
            ' and three blank lines.
            Assert.EndsWith("Mit freundlichen Grüßen" & NL & NL & NL & NL & "Anlagen:" & NL & "Blutzucker-Dokumentation" & NL & "Arztbriefe" & NL, letter)

            ' "zurück" and "weiter" again write the same letter once, not a second copy after it.
            .Form8.Button3.PerformClick()
            ' Writing a second time gives an equal text, so Form8.TextBox1 is replaced, not
            ' appended to.
            Assert.Equal(letter, WriteLetter())
        End With
    End Sub

    ''' <summary>A woman on a typed therapy, with no basal insulin, no training year and no attachments.</summary>
    <Fact>
    Sub LetterForAPatientOnATypedTherapy()
        ' Only the fields below are set; rdFrau switches every gendered word.
        OpenPatientPage()
        With MyProject.Forms
            .Form3.rdFrau.Checked = True
            .Form3.ComboBox1.Text = "studiert."
            .Form5.ComboBox10.Text = "Pumpe mit Sensor"
            .Form5.ComboBox7.Text = "nein"
            .Form5.CheckBox23.Checked = True
            .Form5.CheckBox24.Checked = True
            .Form5.CheckBox25.Checked = True
            .Form5.CheckBox26.Checked = True
            .Form5.ComboBox14.Text = "05/"
            .Form6.CheckBox1.Checked = True
            WalkToTargets()
            Dim letter = WriteLetter()

            Assert.Contains("bei der oben genannten Patientin ist seit ", letter)
            ' A therapy other than ICT is copied as typed, and with ComboBox7 "nein" the line ends
            ' after the school sentence.
            Assert.Contains(" mit einer Pumpe mit Sensor. Die Patientin studiert. " & NL, letter)
            Assert.Contains("Bei der Patientin besteht die Indikation", letter)
            ' The typed therapy also takes the place of the ICT wording in the indication
            ' sentence.
            Assert.Contains("da trotz Pumpe mit Sensor täglich keine", letter)
            Assert.Contains("Die Patientin hat häufige schwere Hypoglykämien mit Fremdhilfe. ", letter)
            ' The trailing space makes this catch any male "Patient " left over, while "Patientin"
            ' does not match.
            Assert.DoesNotContain("Patient ", letter)
            Assert.DoesNotContain("Basal-Insulin", letter)
            ' Boxes 23 to 26 give their phrases in this fixed order: factors, basal rates, insulin
            ' types, regime.
            Assert.Contains("Zur Therapieoptimierung wurden  BE-Faktoren und Korrektur-Faktoren angepasst,  die Basalraten geändert,  die prandiale und basale Insulinsorte geändert,  das Therapieregime geändert. ", letter)
            ' A month without a year leaves the training sentence out entirely.
            Assert.DoesNotContain("Schulung", letter)
            Assert.DoesNotContain("Anlagen:", letter)
        End With
    End Sub

    ''' <summary>Each hypoglycaemia box of Form6 gives its own sentence, and only that one.</summary>
    <Fact>
    Sub HypoglycaemiaBoxesGiveTheirOwnSentences()
        ' CheckBox2 gives the nocturnal sentence and CheckBox12 the symptomatic one.
        Const Nocturnal = "Es traten schwere nächtliche Hypoglykämien auf. "
        Const Symptomatic = "Der Patient hat häufig symptomatische Hypoglykämien. "
        OpenPatientPage()
        With MyProject.Forms
            .Form6.CheckBox2.Checked = True
            WalkToTargets()
            Dim letter = WriteLetter()
            Assert.Contains(Nocturnal, letter)
            Assert.DoesNotContain(Symptomatic, letter)

            .Form6.CheckBox2.Checked = False
            .Form6.CheckBox12.Checked = True
            ' The boxes are changed while Form8 is showing; going back and writing again shows
            ' that the letter is built from the current boxes each time.
            .Form8.Button3.PerformClick()
            letter = WriteLetter()
            Assert.Contains(Symptomatic, letter)
            Assert.DoesNotContain(Nocturnal, letter)
        End With
    End Sub

    ''' <summary>"letztes Hypo-Training" shows its month and year boxes, and the date is written only while ticked.</summary>
    <Fact>
    Sub HypoTrainingDateOnlyWhileTicked()
        ' Form6's CheckBox4 owns the month box ComboBox13 and the year box ComboBox12.
        Const Training = "Das letzte Hypoglykämie-Wahrnehmungstraining war 05/2019. "
        OpenPatientPage()
        With MyProject.Forms
            WalkToTargets()
            ' From Form7 back to Form6, where the tick is set.
            .Form7.Button3.PerformClick()
            .Form6.CheckBox4.Checked = True
            Assert.True(.Form6.ComboBox13.Visible)
            Assert.True(.Form6.ComboBox12.Visible)
            .Form6.ComboBox13.Text = "05/"
            .Form6.ComboBox12.Text = "2019"
            .Form6.Button1.PerformClick()
            Assert.Contains(Training, WriteLetter())

            ' Two steps back, from Form8 through Form7 to Form6.
            .Form8.Button3.PerformClick()
            .Form7.Button3.PerformClick()
            .Form6.CheckBox4.Checked = False
            Assert.False(.Form6.ComboBox13.Visible)
            Assert.False(.Form6.ComboBox12.Visible)
            .Form6.Button1.PerformClick()
            ' The boxes still hold "05/" and "2019" while hidden, so the tick alone decides
            ' whether the sentence is written.
            Assert.DoesNotContain("Wahrnehmungstraining", WriteLetter())
        End With
    End Sub
End Class
