''' <summary>
''' Form7 is one page of a multi-form wizard, and its Next button assembles a German-language
''' cost-coverage request letter. The letter goes into Form8.TextBox1 and is built from fields on
''' Form3, Form4, Form5, Form6 and this form's own target-value boxes and attachment checkboxes.
''' Button3 goes back to Form6 and Button2 goes forward to Form8. Both hide this form, make the
''' target form an MDI child of Form1 with the same 750×600 size, place it beside Form2, and
''' recolour Form2's six step labels so exactly one of them is black. The letter is rebuilt from
''' scratch on every Button2 click, so it always reflects the current state of the other forms.
''' </summary>
Public Class Form7

    ''' <summary>
    ''' Sizes the form to 750×600 and anchors it to Form2's top. Left uses Form2's width rather than
    ''' its right edge, so the 10-pixel gap holds only when Form2.Left is 0. The buttons are placed
    ''' from the fixed height and width. For example, Top = 600 − 60 = 540 for both, Button2.Left =
    ''' 750 − 140 = 610, and Button3.Left = 750 − 730 = 20, which puts Button3 bottom-left and
    ''' Button2 bottom-right.
    ''' </summary>
    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Top = Form2.Top
        Me.Left = Form2.Width + 10
        Me.Height = 600
        Me.Width = 750

        Button2.Top = Me.Height - 60
        Button2.Left = Me.Width - 140
        Button3.Top = Me.Height - 60
        Button3.Left = Me.Width - 730
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        ' MdiParent is assigned before Show so Form6 opens as a child inside Form1. Its geometry
        ' is then set to the same slot this form used, so the page swap keeps the window in place.
        Form6.MdiParent = Form1
        Form6.Show()
        Form6.Top = Form2.Top
        Form6.Left = Form2.Width + 10
        Form6.Height = 600
        Form6.Width = 750

        ' Only lblGrund is set black and the other five step labels grey, which marks the step
        ' Form6 belongs to.
        Form2.lblPatDat.ForeColor = Color.Gray
        Form2.lblCGM.ForeColor = Color.Gray
        Form2.lblAnamnese.ForeColor = Color.Gray
        Form2.lblGrund.ForeColor = Color.Black
        Form2.lblZiel.ForeColor = Color.Gray
        Form2.lblText.ForeColor = Color.Gray
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' With On Error Resume Next, a statement that raises a runtime error is skipped and
        ' execution carries on. The letter is therefore still produced, but it may lack the text
        ' that statement would have appended.
        On Error Resume Next
        Me.Hide()
        Form8.MdiParent = Form1
        Form8.Show()
        Form8.Top = Form2.Top
        Form8.Left = Form2.Width + 10
        Form8.Height = 600
        Form8.Width = 750
        ' Only lblText turns black here, which marks the letter step that Form8 shows.
        Form2.lblPatDat.ForeColor = Color.Gray
        Form2.lblCGM.ForeColor = Color.Gray
        Form2.lblAnamnese.ForeColor = Color.Gray
        Form2.lblGrund.ForeColor = Color.Gray
        Form2.lblZiel.ForeColor = Color.Gray
        Form2.lblText.ForeColor = Color.Black

        ' Clearing the box first makes each click rebuild the whole letter instead of appending a
        ' second copy.
        Form8.TextBox1.Text = ""

        ' Copies Form3.RichTextBox2 line by line as the letterhead, ending each line with a
        ' newline. The counter is 1-based, so Lines(i − 1) converts it to the 0-based array index.
        ' With zero lines the range 1 To 0 is empty and nothing is copied.
        For i As Byte = 1 To Form3.RichTextBox2.Lines.Length
            Form8.TextBox1.Text = Form8.TextBox1.Text & Form3.RichTextBox2.Lines(i - 1)
            Form8.TextBox1.Text = Form8.TextBox1.Text & vbNewLine
        Next
        Form8.TextBox1.Text = Form8.TextBox1.Text & vbNewLine & vbNewLine
        Form8.TextBox1.Text = Form8.TextBox1.Text & "An die " & vbNewLine
        ' The recipient block is taken verbatim from Form3.TextBox6 with no added line break, so
        ' its own line breaks shape the address.
        Form8.TextBox1.Text = Form8.TextBox1.Text & Form3.TextBox6.Text
        Form8.TextBox1.Text = Form8.TextBox1.Text & vbNewLine & vbNewLine & vbNewLine & vbNewLine
        Form8.TextBox1.Text = Form8.TextBox1.Text & "Antrag auf Kostenübername der kontinuierlichen Glukosemessung mit einem Real-Time-Messgerät" & vbNewLine & vbNewLine & vbNewLine
        Form8.TextBox1.Text = Form8.TextBox1.Text + "Patient: " & Form3.txtName.Text & ", " & Form3.txtVorname.Text & ", geboren am " & Form3.txtGebdat.Text & vbNewLine
        Form8.TextBox1.Text = Form8.TextBox1.Text + "wohnhaft: " & Form3.txtStrasse.Text & ", " & Form3.txtOrt.Text & vbNewLine & vbNewLine & vbNewLine
        ' The diabetes type from Form5.ComboBox4 is joined to "-Diabetes". The free-text extra
        ' diagnoses in Form5.TextBox5 are appended only when that box is non-empty.
        Form8.TextBox1.Text = Form8.TextBox1.Text + "Diagnosen: - " & Form5.ComboBox4.Text & "-Diabetes" & vbNewLine
        If Form5.TextBox5.Text <> "" Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & Form5.TextBox5.Text
        End If

        Form8.TextBox1.Text = Form8.TextBox1.Text & vbNewLine & vbNewLine
        Form8.TextBox1.Text = Form8.TextBox1.Text & "Sehr geehrte Damen, sehr geehrte Herren," & vbNewLine & vbNewLine
        ' rdMann being checked selects masculine wording. Any other state, including no radio
        ' button chosen, falls through to the feminine wording. The same test recurs for every
        ' gendered sentence below.
        If Form3.rdMann.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "bei dem oben genannten Patienten ist seit "
        Else
            Form8.TextBox1.Text = Form8.TextBox1.Text & "bei der oben genannten Patientin ist seit "
        End If
        ' The two ComboBox pairs (5/6 and 9/8) are concatenated with no separator between them, so
        ' any spacing must come from the combo values themselves.
        Form8.TextBox1.Text = Form8.TextBox1.Text & Form5.ComboBox5.Text & Form5.ComboBox6.Text & " ein " & Form5.ComboBox4.Text & "-Diabetes bekannt. "
        Form8.TextBox1.Text = Form8.TextBox1.Text & "Die Behandlung erfolgt seit " + Form5.ComboBox9.Text + Form5.ComboBox8.Text + " mit einer "
        ' Maps the four known therapy codes to a spelled-out phrase. For example, "CSII" yields
        ' "Insulinpumpentherapie. ". Any other text, including an empty box, is inserted verbatim
        ' followed by ". ".
        Select Case Form5.ComboBox10.Text
            Case "ICT"
                Form8.TextBox1.Text = Form8.TextBox1.Text + "intensivierten konventionellen Insulintherapie. "
            Case "CSII"
                Form8.TextBox1.Text = Form8.TextBox1.Text + "Insulinpumpentherapie. "
            Case "SIT"
                Form8.TextBox1.Text = Form8.TextBox1.Text + "supplementären Insulintherapie. "
            Case "CT"
                Form8.TextBox1.Text = Form8.TextBox1.Text + "konventionellen Insulintherapie. "
            Case Else
                Form8.TextBox1.Text = Form8.TextBox1.Text + Form5.ComboBox10.Text + ". "
        End Select

        ' Form3.ComboBox1's text is placed directly after the subject and is followed by a single
        ' space. The DMP sentence that may follow continues on the same line.
        If Form3.rdMann.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Der Patient " & Form3.ComboBox1.Text & " "
        Else
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Die Patientin " & Form3.ComboBox1.Text & " "
        End If

        ' The care-programme sentence is added only when Form5.ComboBox7 reads exactly "ja". Any
        ' other value adds nothing.
        If Form5.ComboBox7.Text = "ja" Then
            If Form3.rdMann.Checked = True Then
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Er wird im Rahmen des DMP betreut."
            Else
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Sie wird im Rahmen des DMP betreut."
            End If
        End If
        Form8.TextBox1.Text = Form8.TextBox1.Text & vbNewLine & vbNewLine
        If Form3.rdMann.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Bei dem Patienten "
        Else
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Bei der Patientin "
        End If
        Form8.TextBox1.Text = Form8.TextBox1.Text & "besteht die Indikation zur kontinuierlichen Glukosemessung mit einem Real-Time-Messgerät entsprechend dem GBA-Beschluss vom 16. Juni 2016, da trotz "
        ' A second switch on the same therapy code inserts a longer phrase that includes the
        ' abbreviation. The Case Else path again inserts the raw text, this time followed by a
        ' space, so the fixed sentence ending still reads on.
        Select Case Form5.ComboBox10.Text
            Case "ICT"
                Form8.TextBox1.Text = Form8.TextBox1.Text + "intensivierter konventioneller Insulintherapie (ICT) mit mehreren dosisadaptierten Insulininjektionen "
            Case "CSII"
                Form8.TextBox1.Text = Form8.TextBox1.Text + "Insulinpumpentherapie (CSII) unter der aktuellen Basalrate und mehreren dosisadaptierten Insulin-Boli "
            Case "SIT"
                Form8.TextBox1.Text = Form8.TextBox1.Text + "supplementäre Insulintherapie (SIT) mit mehreren dosisadaptierten Insulininjektionen "
            Case "CT"
                Form8.TextBox1.Text = Form8.TextBox1.Text + "konventionelle Insulintherapie (CT) mit mehreren dosisadaptierten Insulininjektionen "
            Case Else
                Form8.TextBox1.Text = Form8.TextBox1.Text + Form5.ComboBox10.Text + " "
        End Select
        Form8.TextBox1.Text = Form8.TextBox1.Text & "täglich keine stabile normoglykämische Blutzuckereinstellung erreicht wird. " & vbNewLine & vbNewLine


        ' Each ticked Form6 checkbox adds one fixed sentence. The order in the letter follows the
        ' order of these blocks, not the checkbox numbers. For example, CheckBox12 is emitted
        ' right after CheckBox1, and CheckBox19 comes before CheckBox3.
        If Form6.CheckBox1.Checked = True Then
            If Form3.rdMann.Checked = True Then
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Der Patient hat häufige schwere Hypoglykämien mit Fremdhilfe. "
            Else
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Die Patientin hat häufige schwere Hypoglykämien mit Fremdhilfe. "
            End If
        End If
        If Form6.CheckBox12.Checked = True Then
            If Form3.rdMann.Checked = True Then
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Der Patient hat häufig symptomatische Hypoglykämien. "
            Else
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Die Patientin hat häufig symptomatische Hypoglykämien. "
            End If
        End If
        If Form6.CheckBox2.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Es traten schwere nächtliche Hypoglykämien auf. "
        End If

        If Form6.CheckBox19.Checked = True Then
            If Form3.rdMann.Checked = True Then
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Durch eine Hypoglykämie-Angst des Patienten ist eine weitere Forcierung der Therapie nicht möglich. "
            Else
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Durch eine Hypoglykämie-Angst der Patientin ist eine weitere Forcierung der Therapie nicht möglich. "
            End If
        End If

        If Form6.CheckBox3.Checked = True Then
            If Form3.rdMann.Checked = True Then
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Er hat eine Hypoglykämie-Wahrnehmungsstörung. "
            Else
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Sie hat eine Hypoglykämie-Wahrnehmungsstörung. "
            End If
        End If

        ' The date of the last training is built from ComboBox13 followed directly by ComboBox12,
        ' with no separator.
        If Form6.CheckBox4.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Das letzte Hypoglykämie-Wahrnehmungstraining war " & Form6.ComboBox13.Text & Form6.ComboBox12.Text & ". "
        End If

        If Form6.CheckBox6.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Es sind überdurchschnittlich viele BZ-Messungen erforderlich, um den BZ-Stoffwechsel ausreichend zu kontrollieren. "
        End If

        If Form6.CheckBox22.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Der Blutzucker ist meist deutlich über dem vereinbarten Zielbereich. "
        End If
        If Form6.CheckBox21.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Es treten erhebliche Blutzucker-Schwankungen auf. "
        End If
        If Form6.CheckBox20.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Der HbA1c liegt deutlich über dem individuellen Ziel. "
        End If


        ' These two sentences always use the feminine form, whatever rdMann says.
        If Form6.CheckBox5.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Die Patientin plant eine Schwangerschaft. "
        End If

        If Form6.CheckBox13.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Die Patientin ist schwanger. "
        End If

        If Form6.CheckBox7.Checked = True Then
            If Form3.rdMann.Checked = True Then
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Der Patient ist ein Neugeborenes mit neonatalem Diabetes / Säugling mit Diabetes. Es ist keine Entlassung aus der stationären Behandlung ohne CGM-Versorgung möglich, weil keine ausreichende Gewebemenge für häufige Blutzuckerkontrollen an den Fingern vorhanden ist. "
            Else
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Die Patientin ist ein Neugeborenes mit neonatalem Diabetes / Säugling mit Diabetes. Es ist keine Entlassung aus der stationären Behandlung ohne CGM-Versorgung möglich, weil keine ausreichende Gewebemenge für häufige Blutzuckerkontrollen an den Fingern vorhanden ist. "
            End If
        End If

        If Form6.CheckBox8.Checked = True Then
            If Form3.rdMann.Checked = True Then
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Er ist jünger als 6 Jahre. "
            Else
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Sie ist jünger als 6 Jahre. "
            End If
        End If

        If Form6.CheckBox9.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Neben dem Diabetes gibt es o.g. Begleiterkrankungen, die die Stoffwechseleinstellung nachweislich erschweren. "
        End If

        If Form6.CheckBox10.Checked = True Then
            If Form3.rdMann.Checked = True Then
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Er arbeitet im Schichtbetrieb. "
            Else
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Sie arbeitet im Schichtbetrieb. "
            End If
        End If
        If Form6.CheckBox14.Checked = True Then
            If Form3.rdMann.Checked = True Then
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Er arbeitet an einem Einzelarbeitsplatz. "
            Else
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Sie arbeitet an einem Einzelarbeitsplatz. "
            End If
        End If
        If Form6.CheckBox15.Checked = True Then
            If Form3.rdMann.Checked = True Then
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Er arbeitet an einem gefährlichen Arbeitsplatz. "
            Else
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Sie arbeitet an einem gefährlichen Arbeitsplatz. "
            End If
        End If

        If Form6.CheckBox11.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Es besteht die Gefahr des Führerscheinverlustes. "
        End If

        If Form6.CheckBox16.Checked = True Then
            If Form3.rdMann.Checked = True Then
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Durch die BZ-Schwankungen hat er den Führerschein verloren. "
            Else
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Durch die BZ-Schwankungen hat sie den Führerschein verloren. "
            End If
        End If

        If Form6.CheckBox17.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Es besteht die Gefahr des Arbeitsplatzverlustes. "
        End If

        If Form6.CheckBox18.Checked = True Then
            If Form3.rdMann.Checked = True Then
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Durch die BZ-Schwankungen hat er den Arbeitsplatz verloren. "
            Else
                Form8.TextBox1.Text = Form8.TextBox1.Text & "Durch die BZ-Schwankungen hat sie den Arbeitsplatz verloren. "
            End If
        End If

        ' Therapy block: each row lists four values in the order named by the "(Früh - Mittag -
        ' Abend - Nacht)" label, joined with " - ". Empty boxes still leave their separators in
        ' place.
        Form8.TextBox1.Text = Form8.TextBox1.Text & vbNewLine & vbNewLine
        Form8.TextBox1.Text = Form8.TextBox1.Text & "Aktuelle Therapie: " & Form5.ComboBox10.Text & vbNewLine
        Form8.TextBox1.Text = Form8.TextBox1.Text & Form5.ComboBox11.Text & " (Früh - Mittag - Abend - Nacht)" & vbNewLine
        Form8.TextBox1.Text = Form8.TextBox1.Text + "BE-Faktor: " + Form5.TextBox2.Text + " - " + Form5.TextBox1.Text + " - " + Form5.TextBox6.Text + " - " + Form5.TextBox7.Text + " IE/BE" + vbNewLine
        Form8.TextBox1.Text = Form8.TextBox1.Text + "Korrektur-Faktor: " + Form5.TextBox3.Text + " - " + Form5.TextBox8.Text + " - " + Form5.TextBox9.Text + " - " + Form5.TextBox10.Text + " mmol/l / 1 IE" + vbNewLine
        Form8.TextBox1.Text = Form8.TextBox1.Text + "Korrektur-Ziel: " + Form5.TextBox4.Text + " mmol/l" + vbNewLine
        ' The basal-insulin line appears only when an insulin name is chosen in Form5.ComboBox1.
        ' The dose in TextBox11 is printed even if it is empty.
        If Form5.ComboBox1.Text <> "" Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Basal-Insulin: " & Form5.ComboBox1.Text & " " & Form5.TextBox11.Text & " IE" & vbNewLine
        End If
        Form8.TextBox1.Text = Form8.TextBox1.Text & vbNewLine & vbNewLine
        ' Builds a comma-separated list from CheckBox23–26. The intro is written if any box is
        ' ticked. Each item is followed by ", " only when a later box is also ticked, and a final
        ' ". " closes the sentence. For example, ticking 23 and 26 gives "Zur Therapieoptimierung
        ' wurden  BE-Faktoren und Korrektur-Faktoren angepasst,  das Therapieregime geändert. ".
        If Form5.CheckBox23.Checked = True Or Form5.CheckBox24.Checked = True Or Form5.CheckBox25.Checked = True Or Form5.CheckBox26.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Zur Therapieoptimierung wurden "
        End If
        If Form5.CheckBox23.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & " BE-Faktoren und Korrektur-Faktoren angepasst"
            If Form5.CheckBox24.Checked = True Or Form5.CheckBox25.Checked = True Or Form5.CheckBox26.Checked = True Then
                Form8.TextBox1.Text = Form8.TextBox1.Text & ", "
            End If
        End If
        If Form5.CheckBox24.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & " die Basalraten geändert"
            If Form5.CheckBox25.Checked = True Or Form5.CheckBox26.Checked = True Then
                Form8.TextBox1.Text = Form8.TextBox1.Text & ", "
            End If
        End If
        If Form5.CheckBox25.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & " die prandiale und basale Insulinsorte geändert"
            If Form5.CheckBox26.Checked = True Then
                Form8.TextBox1.Text = Form8.TextBox1.Text & ", "
            End If
        End If
        If Form5.CheckBox26.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & " das Therapieregime geändert"
        End If
        ' This repeats the any-ticked test from the intro, so the closing period appears exactly
        ' when the intro does.
        If Form5.CheckBox23.Checked = True Or Form5.CheckBox24.Checked = True Or Form5.CheckBox25.Checked = True Or Form5.CheckBox26.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & ". "
        End If
        ' The training sentence depends only on ComboBox15 being non-empty. ComboBox14 is prefixed
        ' without a separator and may itself be empty.
        If Form5.ComboBox15.Text <> "" Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Die letzte strukturierte Schulung erfolgte " & Form5.ComboBox14.Text & Form5.ComboBox15.Text & ". " & vbNewLine & vbNewLine
        End If
        Form8.TextBox1.Text = Form8.TextBox1.Text & vbNewLine & vbNewLine
        ' These target values come from this form's own text boxes. The first row gives four clock
        ' times, and the next two rows give the matching pre- and postprandial glucose targets in
        ' the same column order.
        Form8.TextBox1.Text = Form8.TextBox1.Text + "Individuelle Zielwerte: (" + TextBox2.Text + " - " + TextBox1.Text + " - " + TextBox6.Text + " - " + TextBox7.Text + " Uhr)" + vbNewLine
        Form8.TextBox1.Text = Form8.TextBox1.Text + "präprandialer BZ: " + TextBox3.Text + " - " + TextBox8.Text + " - " + TextBox9.Text + " - " + TextBox10.Text + " mmol/l" + vbNewLine
        Form8.TextBox1.Text = Form8.TextBox1.Text + "postprandialer BZ: " + TextBox15.Text + " - " + TextBox11.Text + " - " + TextBox5.Text + " - " + TextBox4.Text + " mmol/l" + vbNewLine
        Form8.TextBox1.Text = Form8.TextBox1.Text & "Ziel-HbA1c: " & TextBox12.Text & " %" & vbNewLine & vbNewLine & vbNewLine
        Form8.TextBox1.Text = Form8.TextBox1.Text & "Durch den Einsatz des Real-Time-Messgerätes wird eine Stabilisierung und Verbesserung des Blutzuckers und Minimierung von Hypoglykämien angestrebt. "
        Form8.TextBox1.Text = Form8.TextBox1.Text & "Eine adäquate ambulante Nachbetreuung / Nachbehandlung wird durch unsere Einrichtung sichergestellt. " & vbNewLine & vbNewLine
        ' The device name and consumable names come from Form4. Empty fields leave their
        ' surrounding words and punctuation in place.
        Form8.TextBox1.Text = Form8.TextBox1.Text & "Hiermit wird die Kostenübernahme für das Real-Time-Messsystem " & Form4.ComboBox2.Text & " mit dem " & Form4.txtEmpf.Text & " sowie das Verbrauchsmaterial (" & Form4.txtSens.Text & ", " & Form4.txtTrans.Text & ") beantragt. " & vbNewLine & vbNewLine
        Form8.TextBox1.Text = Form8.TextBox1.Text & "Ein Rezept über die Verordnung des Real-Time-Messsystems liegt diesem Schreiben bei. " & vbNewLine & vbNewLine
        Form8.TextBox1.Text = Form8.TextBox1.Text & "Mit freundlichen Grüßen" & vbNewLine & vbNewLine & vbNewLine & vbNewLine
        ' The "Anlagen:" heading is written only if at least one of the three attachment boxes is
        ' ticked. Each ticked box then adds its own line beneath it, in the fixed order 20, 21,
        ' 22.
        If CheckBox20.Checked = True Or CheckBox21.Checked = True Or CheckBox22.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Anlagen:" & vbNewLine
        End If

        If CheckBox20.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Blutzucker-Dokumentation" & vbNewLine
        End If
        If CheckBox21.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Labor-Werte" & vbNewLine
        End If
        If CheckBox22.Checked = True Then
            Form8.TextBox1.Text = Form8.TextBox1.Text & "Arztbriefe" & vbNewLine
        End If

    End Sub



End Class
