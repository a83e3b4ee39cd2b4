Imports System.Data.OleDb
Imports System.IO
''' <summary>
''' Form3 holds two separate inputs. The first is a rich-text box for the doctor's details, kept
''' between runs in Arzt.rtf beside the executable. The second is an insurer picker in GroupBox7
''' that copies a three-line address into TextBox6. Form1, Form2 and Form4 are reached through
''' Visual Basic's default form instances, so every form that names them shares the same objects.
''' Button6 leaves this page for Form4 and moves the highlight on Form2's step labels.
''' </summary>
Public Class Form3

    Dim A, B As Long

    'verbindungsobjekte deklarieren
    Dim con As OleDbConnection
    Dim cmd As OleDbCommand
    Dim reader As OleDbDataReader

    ''' <summary>
    ''' This page is placed 10 pixels past Form2's width and shares its top edge. Form4 is
    ''' positioned the same way, so the pages line up.
    ''' </summary>
    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The placement depends only on Form2's Top and Width, not on Form2's Left. For example, a
        ' Form2 that is 280 wide puts this form at Left 290, on the same Top as Form2. Height and
        ' Width are fixed numbers, so any designer size is replaced, and Button6's position below
        ' is computed from these two values.
        Me.Top = Form2.Top
        Me.Left = Form2.Width + 10
        Me.Height = 600
        Me.Width = 750
        ' Button6 has to be moved after the resize. Its designer position (890, 712) lies outside
        ' a 750 x 600 form that has no border. With these numbers it ends up at Top 540, Left 610.
        Button6.Top = Me.Height - 60
        Button6.Left = Me.Width - 140

        'Farben setzen
        Form2.lblPatDat.ForeColor = Color.Black
        ' After Load, lblPatDat is the only one of Form2's six step labels in black; the other
        ' five are gray. Button6_Click turns lblPatDat gray and lblCGM black, so between them the
        ' two handlers move a single black label along. A new step label has to be set in both
        ' handlers, or it keeps whatever color it had before.
        Form2.lblCGM.ForeColor = Color.Gray
        Form2.lblAnamnese.ForeColor = Color.Gray
        Form2.lblGrund.ForeColor = Color.Gray
        Form2.lblZiel.ForeColor = Color.Gray
        Form2.lblText.ForeColor = Color.Gray

        ' The doctor's details are read from the same file that Button5 writes. Only an
        ' IOException, such as a missing or locked file, is caught; its message is shown and the
        ' box keeps its designer contents.
        Try
            ' Load runs only once per form instance. After Hide and a later Show, the file is not
            ' read again.
            RichTextBox2.LoadFile(Application.StartupPath & "\Arzt.rtf")  'Daten in Richt Textbox einlesen
        Catch ioEx As IOException
            ' The exception's own text is shown and Load then carries on, so the form still opens.
            ' If the file was missing, pressing Button5 afterwards creates it from the box's
            ' current content.
            MessageBox.Show(ioEx.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Leaving for Form4 happens in a fixed order. This form hides, then Form4 is attached to Form1
    ''' and shown. Next it is placed on the same area that Form3_Load gives this form, and only then
    ''' are the step labels recolored.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' Hide keeps this form and everything entered on it, so later steps can still read these
        ' fields.
        Me.Hide()
        ' Form1 must be an MDI container. If it is not, setting MdiParent throws an
        ' ArgumentException, and at that point this form is already hidden and Form4 is not shown.
        Form4.MdiParent = Form1
        ' Form4's own Load runs during Show. The position and size set afterwards therefore
        ' override any it sets itself.
        Form4.Show()
        ' This uses the same formula as Form3_Load, so both pages cover the same 750 x 600 area to
        ' the right of Form2. With Form2 280 wide, both get Left 290 and Form2's Top, and one page
        ' replaces the other without moving.
        Form4.Top = Form2.Top
        Form4.Left = Form2.Width + 10
        Form4.Height = 600
        Form4.Width = 750

        'Farben setzen
        Form2.lblPatDat.ForeColor = Color.Gray
        ' These colors mirror the ones set in Form3_Load, with the black moved from lblPatDat to
        ' lblCGM while all others stay gray.
        Form2.lblCGM.ForeColor = Color.Black
        Form2.lblAnamnese.ForeColor = Color.Gray
        Form2.lblGrund.ForeColor = Color.Gray
        Form2.lblZiel.ForeColor = Color.Gray
        Form2.lblText.ForeColor = Color.Gray

    End Sub

    ''' <summary>
    ''' GroupBox7 starts hidden and sits on top of the lower fields while it is visible.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' The panel is closed again by one of two buttons. Button19 only hides it, and Button18
        ' also copies TextBox7 into TextBox6.
        GroupBox7.Visible = True
    End Sub

    ''' <summary>
    ''' The panel is only hidden here. TextBox6 keeps its earlier text, and the selections in both
    ''' lists remain for the next time the panel is opened.
    ''' </summary>
    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click
        GroupBox7.Visible = False
    End Sub

    ''' <summary>
    ''' The box is saved to the same path that Form3_Load reads. The two path strings are built
    ''' separately, so they must stay identical, or the saved text will not come back on the next
    ''' Load.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        'Dokumentdaten 
        Dim quellDatei As String = Application.StartupPath & "\Arzt.rtf"

        Dim rtf As New Process
        Dim rtfp As New ProcessStartInfo(quellDatei)

        rtfp.Verb = "save"
        rtf.StartInfo = rtfp

        rtfp.CreateNoWindow = True
        rtfp.WindowStyle = ProcessWindowStyle.Hidden
        ' The whole box is written as RTF over the existing file at the startup path. The next
        ' Form3_Load reads this content back.
        RichTextBox2.SaveFile(quellDatei)
        ' DoEvents lets pending window messages, such as repaints, be handled before the modal
        ' message box opens and blocks further input to the form.
        Application.DoEvents()

        ' This message is reached only if SaveFile returned without throwing; an exception from
        ' SaveFile skips it.
        MessageBox.Show("Die Arzt-Daten wurden erfolgreich gespeichert.", "Info", MessageBoxButtons.OK)
    End Sub

    ''' <summary>
    ''' Each branch matches a position in ListBox1's designer list: 0 AOK, 1 BKK, 2 Ersatzkasse, 3
    ''' IKK, 4 Knappschaft, 5 LKK, 6 PKV. Reordering or inserting entries there changes which group
    ''' is loaded.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The seven tests are separate Ifs, not ElseIf. SelectedIndex has one value at a time, so
        ' at most one branch runs per change. Each branch clears ListBox2 and then adds its names
        ' in a fixed order, so ListBox2's index 0 is always the first name written in that branch.
        ' For example, index 2 leaves six entries and index 3 leaves seven.
        If ListBox1.SelectedIndex = 0 Then
            ' ListBox2 is emptied before each refill, so entries from one group never mix with
            ' another group.
            ListBox2.Items.Clear()
            ListBox2.Items.Add("AOK Baden-Württemberg")
            ListBox2.Items.Add("AOK Bayern")
            ListBox2.Items.Add("AOK Berlin-Brandenburg")
            ListBox2.Items.Add("AOK Bremen-Bremerhaven")
            ListBox2.Items.Add("AOK Hessen")
            ListBox2.Items.Add("AOK Mecklenburg-Vorpommern")
            ListBox2.Items.Add("AOK Niedersachsen")
            ListBox2.Items.Add("AOK Nordwest für Schleswig-Holstein")
            ListBox2.Items.Add("AOK Nordwest für Westfalen-Lippe")
            ListBox2.Items.Add("AOK Plus")
            ListBox2.Items.Add("AOK Rheinland/Hamburg")
            ListBox2.Items.Add("AOK Rheinland-Pfalz")
            ListBox2.Items.Add("AOK Saarland")
            ListBox2.Items.Add("AOK Sachsen-Anhalt")
        End If
        ' Index 1 fills 19 entries. That makes it the second largest group after index 6 with 23,
        ' ahead of index 0 with 14.
        If ListBox1.SelectedIndex = 1 Then
            ListBox2.Items.Clear()
            ListBox2.Items.Add("Audi BKK")
            ListBox2.Items.Add("Bahn BKK")
            ListBox2.Items.Add("BKK ESSANELLE")
            ListBox2.Items.Add("BKK für Heilberufe")
            ListBox2.Items.Add("BKK Gesundheit")
            ListBox2.Items.Add("BKK Gildemeister Seidensticker")
            ListBox2.Items.Add("BKK MOBIL OIL")
            ListBox2.Items.Add("BKK Pfalz")
            ListBox2.Items.Add("BKK VBU")
            ListBox2.Items.Add("BKK VOR ORT")
            ListBox2.Items.Add("Bosch BKK")
            ListBox2.Items.Add("Daimler BKK")
            ListBox2.Items.Add("Deutsche BKK")
            ListBox2.Items.Add("mhplus BKK")
            ListBox2.Items.Add("Novitas BKK")
            ListBox2.Items.Add("Pronova BKK")
            ListBox2.Items.Add("SBK Siemens Betriebskrankenkasse")
            ListBox2.Items.Add("Schwenninger BKK")
            ListBox2.Items.Add("Securvita BKK")

        End If
        If ListBox1.SelectedIndex = 2 Then
            ListBox2.Items.Clear()
            ListBox2.Items.Add("BARMER GEK")
            ListBox2.Items.Add("Deutsche Angestellten-Krankenkasse")
            ListBox2.Items.Add("HEK - Hanseatische Krankenkasse")
            ListBox2.Items.Add("hkk")
            ListBox2.Items.Add("KKH-Allianz")
            ListBox2.Items.Add("Techniker Krankenkasse")
        End If
        If ListBox1.SelectedIndex = 3 Then
            ListBox2.Items.Clear()
            ListBox2.Items.Add("BIG direkt gesund")
            ListBox2.Items.Add("IKK Brandenburg und Berlin")
            ListBox2.Items.Add("IKK classic")
            ListBox2.Items.Add("IKK gesund plus")
            ListBox2.Items.Add("IKK Nord")
            ListBox2.Items.Add("IKK Südwest")
            ListBox2.Items.Add("Vereinigte IKK")
        End If
        ' Index 4 leaves a single entry in ListBox2. Adding items does not select anything, so no
        ' address appears in TextBox7 until that one entry is clicked.
        If ListBox1.SelectedIndex = 4 Then
            ListBox2.Items.Clear()
            ListBox2.Items.Add("Knappschaft")
        End If
        If ListBox1.SelectedIndex = 5 Then
            ListBox2.Items.Clear()
            ListBox2.Items.Add("KK für den Gartenbau")
            ListBox2.Items.Add("LKK Baden-Württemberg")
            ListBox2.Items.Add("LKK Franken und Oberbayern")
            ListBox2.Items.Add("LKK Hessen, Rheinland-Pfalz und Saarland")
            ListBox2.Items.Add("LKK Mittel- und Ostdeutschland")
            ListBox2.Items.Add("LKK Niederbayern/Oberpfalz und Schwaben")
            ListBox2.Items.Add("LKK Niedersachsen-Bremen")
            ListBox2.Items.Add("LKK Nordrhein-Westfalen")
            ListBox2.Items.Add("LKK Schleswig-Holstein und Hamburg")
        End If
        ' With no selection (index -1) none of these branches runs, and ListBox2 keeps its
        ' previous contents.
        If ListBox1.SelectedIndex = 6 Then
            ' Index 6 holds 23 short names. ListBox2_SelectedIndexChanged turns each of them into
            ' a longer full name for the address, so these texts serve only as lookup keys.
            ListBox2.Items.Clear()
            ListBox2.Items.Add("Allianz")
            ListBox2.Items.Add("ALte OLDENBURGER")
            ListBox2.Items.Add("ARAG")
            ListBox2.Items.Add("AXA")
            ListBox2.Items.Add("Barmenia")
            ListBox2.Items.Add("CENTRAL")
            ListBox2.Items.Add("CONCORDIA")
            ListBox2.Items.Add("Continentale")
            ListBox2.Items.Add("Debeka")
            ListBox2.Items.Add("DEUTSCHER RING")
            ListBox2.Items.Add("DEVK")
            ListBox2.Items.Add("DKV")
            ListBox2.Items.Add("GOTHAER")
            ListBox2.Items.Add("HALLESCHE")
            ListBox2.Items.Add("HanseMerkur")
            ListBox2.Items.Add("HUK-COBURG")
            ListBox2.Items.Add("LVM")
            ListBox2.Items.Add("Mannheimer")
            ListBox2.Items.Add("NÜRNBERGER")
            ListBox2.Items.Add("R+V")
            ListBox2.Items.Add("SIGNAL-IDUNA")
            ListBox2.Items.Add("Süddeutsche KV")
            ListBox2.Items.Add("Württembergische KV")


        End If
    End Sub

    ''' <summary>
    ''' Any address already shown is cleared first. An entry that matches none of the strings below
    ''' therefore leaves the address box empty, and so does having no selection after ListBox2 is
    ''' refilled.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        TextBox7.Text = ""
        ' Each test compares against the exact text added in ListBox1_SelectedIndexChanged.
        ' Renaming an entry there without changing it here means no address appears for it.
        If ListBox2.SelectedItem = "AOK Baden-Württemberg" Then
            ' Every address has three lines: name, street or post box, then postal code and city.
            ' For example, "AOK Bayern" gives "AOK Bayern" / "Carl-Wery-Str. 28" / "81739
            ' München".
            TextBox7.Text = "AOK Baden-Württemberg" & vbNewLine & "Heilbronner Str. 184" & vbNewLine & "70191 Stuttgart"
        End If
        If ListBox2.SelectedItem = "AOK Bayern" Then
            TextBox7.Text = "AOK Bayern" & vbNewLine & "Carl-Wery-Str. 28" & vbNewLine & "81739 München"
        End If
        If ListBox2.SelectedItem = "AOK Berlin-Brandenburg" Then
            TextBox7.Text = "AOK Berlin-Brandenburg" & vbNewLine & "Zillestr. 10" & vbNewLine & "10585 Berlin"
        End If
        If ListBox2.SelectedItem = "AOK Bremen-Bremerhaven" Then
            ' The displayed name may differ from the list entry, which is only the lookup key.
            ' Here the list says "AOK Bremen-Bremerhaven" but the address reads "AOK
            ' Bremen/Bremerhaven".
            TextBox7.Text = "AOK Bremen/Bremerhaven" & vbNewLine & "Bürgermeister-Smidt-Str. 95" & vbNewLine & "28195 Bremen"
        End If
        If ListBox2.SelectedItem = "AOK Hessen" Then
            TextBox7.Text = "AOK Hessen" & vbNewLine & "Kölner Str. 8" & vbNewLine & "65760 Eschborn"
        End If
        If ListBox2.SelectedItem = "AOK Mecklenburg-Vorpommern" Then
            TextBox7.Text = "AOK Mecklenburg-Vorpommern" & vbNewLine & "Alfred-Lythall-Str. 2" & vbNewLine & "17033 Neubrandenburg"
        End If
        If ListBox2.SelectedItem = "AOK Niedersachsen" Then
            TextBox7.Text = "AOK Niedersachsen" & vbNewLine & "Auf den Wührden 122" & vbNewLine & "28857 Syke"
        End If
        If ListBox2.SelectedItem = "AOK Nordwest für Schleswig-Holstein" Then
            TextBox7.Text = "AOK Nordwest für Schleswig-Holstein" & vbNewLine & "Edisonstrasse 70" & vbNewLine & "24145 Kiel"
        End If
        If ListBox2.SelectedItem = "AOK Nordwest für Westfalen-Lippe" Then
            TextBox7.Text = "AOK Nordwest für Westfalen-Lippe" & vbNewLine & "Nortkirchenstraße 103-105" & vbNewLine & "44261 Dortmund"
        End If
        If ListBox2.SelectedItem = "AOK Plus" Then
            TextBox7.Text = "AOK Plus" & vbNewLine & "Rosa-Luxemburg-Str. 30" & vbNewLine & "04103 Leipzig"
        End If
        If ListBox2.SelectedItem = "AOK Rheinland/Hamburg" Then
            TextBox7.Text = "AOK Rheinland/Hamburg" & vbNewLine & "Kasernenstr. 61" & vbNewLine & "40213 Düsseldorf"
        End If
        If ListBox2.SelectedItem = "AOK Rheinland-Pfalz" Then
            TextBox7.Text = "AOK Rheinland-Pfalz" & vbNewLine & "Virchowstr. 30" & vbNewLine & "67304 Eisenberg"
        End If
        If ListBox2.SelectedItem = "AOK Saarland" Then
            TextBox7.Text = "AOK Saarland" & vbNewLine & "Am Saaraltarm 3" & vbNewLine & "66740 Saarlouis"
        End If
        If ListBox2.SelectedItem = "AOK Sachsen-Anhalt" Then
            TextBox7.Text = "AOK Sachsen-Anhalt" & vbNewLine & "Lüneburger Str. 4" & vbNewLine & "39106 Magdeburg"
        End If
        If ListBox2.SelectedItem = "Audi BKK" Then
            TextBox7.Text = "Audi BKK" & vbNewLine & "Ettinger Str. 70" & vbNewLine & "85057 Ingolstadt"
        End If
        If ListBox2.SelectedItem = "Bahn BKK" Then
            ' This is another case where the key and the displayed text differ. The test uses the
            ' list's mixed-case text, while the first address line writes the name in capitals.
            TextBox7.Text = "BAHN BKK" & vbNewLine & "Engelstrasse 55" & vbNewLine & "48123 Münster"
        End If
        If ListBox2.SelectedItem = "BKK ESSANELLE" Then
            TextBox7.Text = "BKK ESSANELLE" & vbNewLine & "Wiesenstrasse 70B" & vbNewLine & "40549 Düsseldorf"
        End If
        If ListBox2.SelectedItem = "BKK für Heilberufe" Then
            TextBox7.Text = "BKK für Heilberufe" & vbNewLine & "Schiess Str. 43" & vbNewLine & "40549 Düsseldorf"
        End If
        If ListBox2.SelectedItem = "BKK Gesundheit" Then
            TextBox7.Text = "BKK Gesundheit" & vbNewLine & "Wächertsbacher Str. 89" & vbNewLine & "60386 Frankfurt"
        End If
        If ListBox2.SelectedItem = "BKK Gildemeister Seidensticker" Then
            TextBox7.Text = "BKK Gildemeister Seidensticker" & vbNewLine & "Winterstr. 49" & vbNewLine & "33649 Bielefeld"
        End If
        If ListBox2.SelectedItem = "BKK MOBIL OIL" Then
            TextBox7.Text = "BKK MOBIL OIL" & vbNewLine & "Hühnerposten 2" & vbNewLine & "20097 Hamburg"
        End If
        If ListBox2.SelectedItem = "BKK Pfalz" Then
            TextBox7.Text = "BKK Pfalz" & vbNewLine & "Lichtenberger Str. 16" & vbNewLine & "67059 Ludwigshafen"
        End If
        If ListBox2.SelectedItem = "BKK VBU" Then
            TextBox7.Text = "BKK VBU" & vbNewLine & "Lindenstr. 67" & vbNewLine & "10969 Berlin"
        End If
        If ListBox2.SelectedItem = "BKK VOR ORT" Then
            TextBox7.Text = "BKK VOR ORT" & vbNewLine & "Lipper Weg 190" & vbNewLine & "45772 Marl"
        End If
        If ListBox2.SelectedItem = "Bosch BKK" Then
            TextBox7.Text = "Bosch BKK" & vbNewLine & "Krupp-Str. 19" & vbNewLine & "70469 Stuttgart"
        End If
        If ListBox2.SelectedItem = "Daimler BKK" Then
            TextBox7.Text = "Daimler BKK" & vbNewLine & "Mercedesstr. 1" & vbNewLine & "28309 Bremen"
        End If
        If ListBox2.SelectedItem = "Deutsche BKK" Then
            TextBox7.Text = "Deutsche BKK" & vbNewLine & "Goethestrasse 49" & vbNewLine & "38440 Wolfsburg"
        End If
        If ListBox2.SelectedItem = "mhplus BKK" Then
            TextBox7.Text = "mhplus BKK" & vbNewLine & "Franckstr. 8" & vbNewLine & "71636 Ludwigsburg"
        End If
        If ListBox2.SelectedItem = "Novitas BKK" Then
            TextBox7.Text = "Novitas BKK" & vbNewLine & "Kurfürstenstrasse 58" & vbNewLine & "45138 Essen"
        End If
        If ListBox2.SelectedItem = "Pronova BKK" Then
            TextBox7.Text = "Pronova BKK" & vbNewLine & "Brunckstr. 47" & vbNewLine & "67063 Ludwigshafen"
        End If
        If ListBox2.SelectedItem = "SBK Siemens Betriebskrankenkasse" Then
            TextBox7.Text = "SBK Siemens Betriebskrankenkasse" & vbNewLine & "Heimeranstr. 31" & vbNewLine & "80339 München"
        End If
        If ListBox2.SelectedItem = "Schwenninger BKK" Then
            TextBox7.Text = "Schwenninger BKK" & vbNewLine & "Spittelstr. 50" & vbNewLine & "78056 Villingen-Schwenningen"
        End If
        If ListBox2.SelectedItem = "Securvita BKK" Then
            TextBox7.Text = "Securvita BKK" & vbNewLine & "Lübeckertordamm 1-3" & vbNewLine & "20099 Hamburg"
        End If
        ' From here on, the tests follow ListBox1's index 2, then 3, 4, 5 and 6, in the same order
        ' in which the lists are filled. The order does not affect the result, because only one
        ' test can match.
        If ListBox2.SelectedItem = "BARMER GEK" Then
            TextBox7.Text = "BARMER GEK" & vbNewLine & "Steubenstr. 72-74" & vbNewLine & "68199 Mannheim"
        End If
        If ListBox2.SelectedItem = "Deutsche Angestellten-Krankenkasse" Then
            TextBox7.Text = "Deutsche Angestellten-Krankenkasse" & vbNewLine & "Nagelsweg 27-31" & vbNewLine & "20097 Hamburg"
        End If
        If ListBox2.SelectedItem = "HEK - Hanseatische Krankenkasse" Then
            TextBox7.Text = "HEK - Hanseatische Krankenkasse" & vbNewLine & "Wandsbeker Zollstr. 82-90" & vbNewLine & "22041 Hamburg"
        End If
        If ListBox2.SelectedItem = "hkk" Then
            TextBox7.Text = "hkk" & vbNewLine & "Martinstr. 26" & vbNewLine & "28195 Bremen"
        End If
        If ListBox2.SelectedItem = "KKH-Allianz" Then
            TextBox7.Text = "KKH-Allianz" & vbNewLine & "Karl-Wiechert-Allee 61" & vbNewLine & "30625 Hannover"
        End If
        If ListBox2.SelectedItem = "Techniker Krankenkasse" Then
            TextBox7.Text = "Techniker Krankenkasse" & vbNewLine & "Schifferstr. 200" & vbNewLine & "47059 Duisburg"
        End If
        If ListBox2.SelectedItem = "BIG direkt gesund" Then
            TextBox7.Text = "BIG direkt gesund" & vbNewLine & "Semeerteichstr. 54-56" & vbNewLine & "44141 Dortmund"
        End If
        If ListBox2.SelectedItem = "IKK Brandenburg und Berlin" Then
            TextBox7.Text = "IKK Brandenburg und Berlin" & vbNewLine & "Ziolkowskistr. 6" & vbNewLine & "14480 Potsdam"
        End If
        If ListBox2.SelectedItem = "IKK classic" Then
            TextBox7.Text = "IKK classic" & vbNewLine & "Tannenstr. 4 b" & vbNewLine & "01099 Dresden"
        End If
        If ListBox2.SelectedItem = "IKK gesund plus" Then
            TextBox7.Text = "IKK gesund plus" & vbNewLine & "Umfassungsstrasse 85" & vbNewLine & "39124 Magdeburg"
        End If
        If ListBox2.SelectedItem = "IKK Nord" Then
            TextBox7.Text = "IKK Nord" & vbNewLine & "Maislinger Allee 19a" & vbNewLine & "23558 Lübeck"
        End If
        If ListBox2.SelectedItem = "IKK Südwest" Then
            TextBox7.Text = "IKK Südwest" & vbNewLine & "Berliner Promenade 1" & vbNewLine & "66111 Saarbrücken"
        End If
        If ListBox2.SelectedItem = "Vereinigte IKK" Then
            TextBox7.Text = "Vereinigte IKK" & vbNewLine & "Meglinger Strasse 7" & vbNewLine & "81477 München"
        End If
        If ListBox2.SelectedItem = "Knappschaft" Then
            ' The street line is left empty but kept, so the postal code and city stay on the
            ' third line like every other entry.
            TextBox7.Text = "Knappschaft" & vbNewLine & "" & vbNewLine & "44879 Bochum"
        End If
        ' Every address for index 5's entries has an empty second line. Like Knappschaft, they
        ' keep the postal code and city on the third line.
        If ListBox2.SelectedItem = "KK für den Gartenbau" Then
            TextBox7.Text = "KK für den Gartenbau" & vbNewLine & "" & vbNewLine & "34121 Kassel"
        End If
        If ListBox2.SelectedItem = "LKK Baden-Württemberg" Then
            TextBox7.Text = "LKK Baden-Württemberg" & vbNewLine & "" & vbNewLine & "70199 Stuttgart"
        End If
        If ListBox2.SelectedItem = "LKK Franken und Oberbayern" Then
            TextBox7.Text = "LKK Franken und Oberbayern" & vbNewLine & "" & vbNewLine & "95444 Bayreuth"
        End If
        If ListBox2.SelectedItem = "LKK Hessen, Rheinland-Pfalz und Saarland" Then
            TextBox7.Text = "LKK Hessen, Rheinland-Pfalz und Saarland" & vbNewLine & "" & vbNewLine & "64289 Darmstadt"
        End If
        If ListBox2.SelectedItem = "LKK Mittel- und Ostdeutschland" Then
            TextBox7.Text = "LKK Mittel- und Ostdeutschland" & vbNewLine & "" & vbNewLine & "15366 Hönow"
        End If
        If ListBox2.SelectedItem = "LKK Niederbayern/Oberpfalz und Schwaben" Then
            TextBox7.Text = "LKK Niederbayern/Oberpfalz und Schwaben" & vbNewLine & "" & vbNewLine & "84036 Landshut"
        End If
        If ListBox2.SelectedItem = "LKK Niedersachsen-Bremen" Then
            TextBox7.Text = "LKK Niedersachsen-Bremen" & vbNewLine & "" & vbNewLine & "30173 Hannover"
        End If
        If ListBox2.SelectedItem = "LKK Nordrhein-Westfalen" Then
            TextBox7.Text = "LKK Nordrhein-Westfalen" & vbNewLine & "" & vbNewLine & "48147 Münster"
        End If
        If ListBox2.SelectedItem = "LKK Schleswig-Holstein und Hamburg" Then
            TextBox7.Text = "LKK Schleswig-Holstein und Hamburg" & vbNewLine & "" & vbNewLine & "24143 Kiel"
        End If
        If ListBox2.SelectedItem = "Allianz" Then
            ' For index 6, the test uses the short list text and the address starts with a longer
            ' full name. Adding an insurer here needs two matching edits: the short text in
            ' ListBox1_SelectedIndexChanged and a test with that same text here. Some of these
            ' addresses carry a street or post box line, and the rest leave it empty.
            TextBox7.Text = "Allianz Private Krankenversicherungs-AG" & vbNewLine & "" & vbNewLine & "80291 München"
        End If
        If ListBox2.SelectedItem = "ALte OLDENBURGER" Then
            TextBox7.Text = "ALte OLDENBURGER Krankenversicherungs-AG" & vbNewLine & "Postfach 1363" & vbNewLine & "49362 Vechta"
        End If
        If ListBox2.SelectedItem = "ARAG" Then
            TextBox7.Text = "ARAG Krankenversicherungs-AG" & vbNewLine & "Postfach 820173" & vbNewLine & "81801 München"
        End If
        If ListBox2.SelectedItem = "AXA" Then
            TextBox7.Text = "AXA Krankenversicherung AG" & vbNewLine & "" & vbNewLine & "50592 Köln"
        End If
        If ListBox2.SelectedItem = "Barmenia" Then
            TextBox7.Text = "Barmenia Krankenversicherung a.G." & vbNewLine & "" & vbNewLine & "42094 Wuppertal"
        End If
        If ListBox2.SelectedItem = "CENTRAL" Then
            TextBox7.Text = "CENTRAL Krankenversicherung AG" & vbNewLine & "" & vbNewLine & "50593 Köln"
        End If
        If ListBox2.SelectedItem = "CONCORDIA" Then
            TextBox7.Text = "CONCORDIA Krankenversicherungs-AG" & vbNewLine & "" & vbNewLine & "30621 Hannover"
        End If
        If ListBox2.SelectedItem = "Continentale" Then
            TextBox7.Text = "Continentale Krankenversicherung a.G." & vbNewLine & "" & vbNewLine & "44118 Dortmund"
        End If
        If ListBox2.SelectedItem = "Debeka" Then
            TextBox7.Text = "Debeka Krankenversicherungsverein auf Gegenseitigkeit" & vbNewLine & "" & vbNewLine & "56058 Koblenz"
        End If
        If ListBox2.SelectedItem = "DEUTSCHER RING" Then
            TextBox7.Text = "DEUTSCHER RING Krankenversicherungsverein a.G." & vbNewLine & "" & vbNewLine & "20449 Hamburg"
        End If
        If ListBox2.SelectedItem = "DEVK" Then
            TextBox7.Text = "DEVK Krankenversicherungs-AG" & vbNewLine & "" & vbNewLine & "50729 Köln"
        End If
        If ListBox2.SelectedItem = "DKV" Then
            TextBox7.Text = "DKV Deutsche Krankenversicherung AG" & vbNewLine & "" & vbNewLine & "50594 Köln"
        End If
        If ListBox2.SelectedItem = "GOTHAER" Then
            TextBox7.Text = "GOTHAER Krankenversicherungs-AG" & vbNewLine & "" & vbNewLine & "50598 Köln"
        End If
        If ListBox2.SelectedItem = "HALLESCHE" Then
            TextBox7.Text = "HALLESCHE auf Gegenseitigkeit" & vbNewLine & "" & vbNewLine & "70166 Stuttgart"
        End If
        If ListBox2.SelectedItem = "HanseMerkur" Then
            TextBox7.Text = "HanseMerkur Krankenversicherung AG" & vbNewLine & "" & vbNewLine & "20354 Hamburg"
        End If
        If ListBox2.SelectedItem = "HUK-COBURG" Then
            TextBox7.Text = "HUK-COBURG Krankenversicherung AG" & vbNewLine & "Bahnhofsplatz" & vbNewLine & "96444 Coburg"
        End If
        If ListBox2.SelectedItem = "LVM" Then
            TextBox7.Text = "LVM Krankenversicherungs-AG" & vbNewLine & "" & vbNewLine & "48126 Münster"
        End If
        If ListBox2.SelectedItem = "Mannheimer" Then
            TextBox7.Text = "Mannheimer  Krankenversicherung AG" & vbNewLine & "Augutaanlage 66" & vbNewLine & "68165 Mannheim"
        End If
        If ListBox2.SelectedItem = "NÜRNBERGER" Then
            TextBox7.Text = "NÜRNBERGER Krankenversicherung AG" & vbNewLine & "" & vbNewLine & "90334 Nürnberg"
        End If
        If ListBox2.SelectedItem = "R+V" Then
            TextBox7.Text = "R+V Krankenversicherung AG" & vbNewLine & "" & vbNewLine & "65181 Wiesbaden"
        End If
        If ListBox2.SelectedItem = "SIGNAL-IDUNA" Then
            TextBox7.Text = "SIGNAL-IDUNA Krankenversicherung a.G." & vbNewLine & "" & vbNewLine & "44121 Dortmunnd"
        End If
        If ListBox2.SelectedItem = "Süddeutsche KV" Then
            TextBox7.Text = "Süddeutsche Krankenversicherung a.G." & vbNewLine & "Postfach 1923" & vbNewLine & "70709 Fellbach"
        End If
        If ListBox2.SelectedItem = "Württembergische KV" Then
            TextBox7.Text = "Württembergische Krankenversicherung AG" & vbNewLine & "" & vbNewLine & "70163 Stuttgart"
        End If
    End Sub

    ''' <summary>
    ''' The chosen address replaces whatever was in TextBox6, including text typed there by hand. If
    ''' no insurer was picked, TextBox6 becomes empty.
    ''' </summary>
    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click
        ' Hiding the panel does not clear TextBox7 or the list selections. Reopening the panel
        ' with Button2 therefore shows the last address again until another entry is chosen.
        GroupBox7.Visible = False
        ' The text is copied as one string with its vbNewLine breaks, so TextBox6 receives the
        ' three address lines exactly as ListBox2_SelectedIndexChanged built them, including an
        ' empty middle line.
        TextBox6.Text = TextBox7.Text
    End Sub
End Class
