' Decodes resistor colour bands into a resistance value with a unit prefix. Each band is a group
' of radio buttons whose CheckedChanged handlers write a digit into TextBox1, TextBox2 or TextBox3
' or a multiplier into TextBox4, or copy fixed texts from the _A and _T constants into Label3 and
' Label4. The calculate buttons read those boxes: Button2 joins two digits and Button1 joins
' three, each multiplies by TextBox4, and each writes the scaled number to Label5 and the unit to
' Label6. The text boxes are the only state the handlers share, so a result reflects whichever
' handler last wrote each box. Form1_Load seeds the boxes with "0" before any choice is made,
' Button3 ends the program after a confirmation, and the link labels and Button4 open outside
' pages and the hilfe form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox1 to TextBox3 hold one digit each as text; the calculate handlers concatenate them,
    ''' so each box must hold exactly one digit for the joined string to read as the intended
    ''' number.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the multiplier as text, either a digit string such as "100" or a converted fraction
    ''' such as 0.1; it becomes a number only when a calculate button multiplies by it.
    ''' </summary>
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Receives the result; the calculate handlers also read its text back as a number for each
    ''' unit comparison and division.
    ''' </summary>
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shows the _T text of the selected band, or " Kein Wert " when that band has none.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shows the _A text of the selected band, or " Kein Wert " when that band has none.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' Cancel is set as the default button, so pressing Enter in the message box keeps the program
    ''' running, and only an explicit OK ends it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim Antwort As DialogResult
        Dim Meldungstext As String
        Meldungstext = _
          "Wollen Sie die Anwendung beenden?"
        ' Antwort-Variable deklarieren ' Meldungsfenster 
        ' mit Text 
        ' und Symbolen 
        Antwort = System.Windows.Forms.MessageBox.Show(Meldungstext, _
          Application.ProductName, MessageBoxButtons.OKCancel, _
          MessageBoxIcon.Question, _
          MessageBoxDefaultButton.Button2)
        ' Wenn die Taste OK gedrückt wird, dann wird die Anwendung beendet.

        If Antwort = DialogResult.OK Then
            ' Application.Exit closes every open form of the application, including hilfe if it
            ' was shown.
            Application.Exit()
        Else
        End If


    End Sub

    ''' <summary>
    ''' The handler does not test Checked, so it runs both when its button is selected and when it
    ''' is cleared, and TextBox1 keeps whatever the last handler to run wrote. In this group
    ''' RadioButton1, 2, 3 and 13 all write "0".
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        TextBox1.Text = "0"

    End Sub


    ''' <summary>
    ''' Second digit for the two-digit calculation; in this group RadioButton14, 15, 16 and 26 all
    ''' write "0".
    ''' </summary>
    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        TextBox2.Text = "0"

    End Sub

    'Belegung für 2 Ringe!
    Private Const silber_M = 0.01
    ''' <summary>
    ''' The _A texts are only displayed in Label3 and are never parsed, so decimal commas such as
    ''' the one in gruen_A have no effect on any calculation.
    ''' </summary>
    Private Const silber_A = " + - 10% "


    ''' <summary>
    ''' Multiplier handlers in this group write both TextBox3 and TextBox4. Button2_Click never
    ''' reads TextBox3, but the reset means that a later Button1 calculation appends a 0 digit
    ''' unless a third-digit button writes it again, so digits 4 and 7 become 470.
    ''' </summary>
    Private Sub RadioButton27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton27.CheckedChanged
        ' The Integer 0 is converted implicitly to the text "0".
        TextBox3.Text = 0
        ' The multiplier constants are parsed as numbers in the calculation, not only displayed.
        ' The fractions 0.01 and 0.1 are numbers, written to the box and read back in the same
        ' culture, so they keep their value whatever the decimal mark. With digits 4 and 7, this
        ' multiplier gives 47 times 0.01, which is 0.47 Ohm.
        TextBox4.Text = silber_M

    End Sub
    ''' <summary>
    ''' Both labels are written together, so a text left by a previously selected band never remains
    ''' in the other label.
    ''' </summary>
    Private Sub RadioButton40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton40.CheckedChanged
        Label3.Text = silber_A
        Label4.Text = " Kein Wert "

    End Sub


    ''' <summary>
    ''' Same first-digit group as RadioButton1; this button also writes "0".
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        TextBox1.Text = "0"

    End Sub


    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        TextBox2.Text = "0"

    End Sub

    'Belegung für 2 Ringe!
    Private Const gold_M = 0.1
    ''' <summary>
    ''' gold_M above is the Double 0.1, like silber_M, so digits 2 and 2 give 22 times 0.1, which is
    ''' 2.2 Ohm.
    ''' </summary>
    Private Const gold_A = " + - 5% "


    Private Sub RadioButton28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton28.CheckedChanged
        TextBox3.Text = 0
        TextBox4.Text = gold_M

    End Sub
    Private Sub RadioButton41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton41.CheckedChanged
        Label3.Text = gold_A
        Label4.Text = " Kein Wert "

    End Sub


    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        TextBox1.Text = "0"

    End Sub


    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged
        TextBox2.Text = "0"

    End Sub

    'Belegung für 2 Ringe!
    Private Const schwarz_T = " + - 250 "

    Private Sub RadioButton29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton29.CheckedChanged
        TextBox3.Text = 0
        ' The multiplier is the literal "1" rather than a constant, so the two digits pass through
        ' unchanged: 4 and 7 give 47 Ohm.
        TextBox4.Text = "1"

    End Sub
    Private Sub RadioButton42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton42.CheckedChanged
        ' There is no schwarz_A constant, so Label3 gets " Kein Wert ".
        Label3.Text = " Kein Wert "
        Label4.Text = schwarz_T

    End Sub


    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        TextBox1.Text = "1"

    End Sub


    Private Sub RadioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.CheckedChanged
        TextBox2.Text = "1"

    End Sub

    'Belegung für 2 Ringe!
    Private Const braun_M = "10"
    ''' <summary>
    ''' braun_M is a string; the calculate handler converts it when multiplying, so digits 4 and 7
    ''' give 470 Ohm, which stays below 1000 and keeps the unit " Ohm".
    ''' </summary>
    Private Const braun_A = " + - 1% "
    Private Const braun_T = " + - 100 "


    Private Sub RadioButton30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton30.CheckedChanged
        TextBox3.Text = 0
        TextBox4.Text = braun_M

    End Sub

    Private Sub RadioButton43_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton43.CheckedChanged
        Label3.Text = braun_A
        Label4.Text = braun_T

    End Sub


    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        TextBox1.Text = "2"

    End Sub


    Private Sub RadioButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton18.CheckedChanged
        TextBox2.Text = "2"

    End Sub

    'Belegung für 3 Ringe!
    Private Const rot_M = "100"
    ''' <summary>
    ''' With rot_M, digits 4 and 7 give 4700, which Button2_Click scales to 4.7 with " K Ohm".
    ''' </summary>
    Private Const rot_A = " + - 2% "
    Private Const rot_T = " + - 50 "
    Private Sub RadioButton31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton31.CheckedChanged
        TextBox3.Text = 0
        TextBox4.Text = rot_M


    End Sub
    Private Sub RadioButton44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton44.CheckedChanged
        Label3.Text = rot_A
        Label4.Text = rot_T


    End Sub

    ''' <summary>
    ''' Computes the value for two digit bands plus the multiplier held in TextBox4.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' The & joins the digit texts as strings, so "4" & "7" is "47" and not 11; the * then
        ' converts both texts to Double, and the product is stored back as text in the current
        ' culture, which the later comparisons read in the same culture.
        Label5.Text = (TextBox1.Text & TextBox2.Text) * TextBox4.Text
        Label6.Text = " Ohm"

        ' The checks run in sequence, not as ElseIf, yet at most one of them fires: the largest
        ' product here is 99 times 1000000000, which this step reduces to 99, below both later
        ' thresholds.
        If Label5.Text >= 1000000000 Then

            'Wenn mindestens 1000000000 ohm erreicht werden, als G Ohm bezeichnen.

            Label5.Text = Label5.Text / 1000000000
            Label6.Text = " G Ohm"
        End If

        ' Reached only by values from 1000000 up to just under 1000000000, since larger ones were
        ' already reduced; after the division they stay under 1000, so the K step cannot fire
        ' again. Example: 47 times 100000 gives 4700000, shown as 4.7 M Ohm.
        If Label5.Text >= 1000000 Then

            'Wenn mindestens 1000000 ohm erreicht werden, als M Ohm bezeichnen.

            Label5.Text = Label5.Text / 1000000
            Label6.Text = " M Ohm"
        End If

        ' Example: 47 times 1000 gives 47000, shown as 47 K Ohm.
        If Label5.Text >= 1000 Then

            'Wenn mindestens 1000 ohm erreicht werden, als K Ohm bezeichnen.

            Label5.Text = Label5.Text / 1000
            Label6.Text = " K Ohm"
        End If

        ' A zero product comes from a "0" multiplier or from digits 0 and 0; Label5 still shows 0
        ' while Label6 is replaced.
        If Label5.Text = 0 Then

            Label6.Text = "kein Wert"

        End If
    End Sub
    ''' <summary>
    ''' First digit 3; TextBox1 keeps only the text written by the last handler to run.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        TextBox1.Text = "3"

    End Sub


    Private Sub RadioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton19.CheckedChanged
        TextBox2.Text = "3"

    End Sub

    'Belegung für 3 Ringe!
    Private Const orange_M = "1000"
    ''' <summary>
    ''' orange has no _A constant, so RadioButton45 writes " Kein Wert " into Label3 and this text
    ''' into Label4; gelb, grau and weiss bands follow the same pattern.
    ''' </summary>
    Private Const orange_T = " + - 15 "

    Private Sub RadioButton32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton32.CheckedChanged
        TextBox3.Text = 0
        ' orange_M makes digits 4 and 7 give 47000, which the calculation shows as 47 K Ohm.
        TextBox4.Text = orange_M

    End Sub
    Private Sub RadioButton45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton45.CheckedChanged
        Label3.Text = " Kein Wert "
        Label4.Text = orange_T
    End Sub


    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        TextBox1.Text = "4"

    End Sub


    Private Sub RadioButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.CheckedChanged
        TextBox2.Text = "4"

    End Sub

    'Belegung für 3 Ringe!
    Private Const gelb_M = "10000"
    Private Const gelb_T = " + - 25 "


    Private Sub RadioButton33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton33.CheckedChanged
        TextBox3.Text = 0
        ' gelb_M makes digits 4 and 7 give 470000, shown as 470 K Ohm.
        TextBox4.Text = gelb_M

    End Sub
    Private Sub RadioButton46_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton46.CheckedChanged
        Label3.Text = " Kein Wert "
        Label4.Text = gelb_T

    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        TextBox1.Text = "5"

    End Sub


    Private Sub RadioButton21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21.CheckedChanged
        TextBox2.Text = "5"

    End Sub

    'Belegung für 3 Ringe!
    Private Const gruen_M = "100000"
    Private Const gruen_A = " + - 0,5%"
    Private Const gruen_T = " + - 20 "


    Private Sub RadioButton34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton34.CheckedChanged
        TextBox3.Text = 0
        ' gruen_M makes digits 4 and 7 give 4700000, shown as 4.7 M Ohm.
        TextBox4.Text = gruen_M

    End Sub
    Private Sub RadioButton47_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton47.CheckedChanged
        Label3.Text = gruen_A
        Label4.Text = gruen_T
    End Sub
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        TextBox1.Text = "6"

    End Sub


    Private Sub RadioButton22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.CheckedChanged
        TextBox2.Text = "6"

    End Sub

    'Belegung für 3 Ringe!
    Private Const blau_M = "1000000"
    ''' <summary>
    ''' blau_M makes digits 4 and 7 give 47000000, shown as 47 M Ohm.
    ''' </summary>
    Private Const blau_A = " + - 0,25% "
    Private Const blau_T = " + - 10 "


    Private Sub RadioButton35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton35.CheckedChanged
        TextBox3.Text = 0
        TextBox4.Text = blau_M

    End Sub
    Private Sub RadioButton48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton48.CheckedChanged
        Label3.Text = blau_A
        Label4.Text = blau_T

    End Sub


    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        TextBox1.Text = "7"

    End Sub


    Private Sub RadioButton23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton23.CheckedChanged
        TextBox2.Text = "7"

    End Sub

    'Belegung für 3 Ringe!
    Private Const violett_M = "10000000"
    ''' <summary>
    ''' violett_M makes digits 4 and 7 give 470000000, which is still below 1000000000 and is shown
    ''' as 470 M Ohm.
    ''' </summary>
    Private Const violett_A = " + - 0,1% "
    Private Const violett_T = " + - 5 "


    Private Sub RadioButton36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton36.CheckedChanged
        TextBox3.Text = 0
        TextBox4.Text = violett_M
    End Sub
    Private Sub RadioButton49_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton49.CheckedChanged
        Label3.Text = violett_A
        Label4.Text = violett_T

    End Sub


    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        TextBox1.Text = "8"

    End Sub


    Private Sub RadioButton24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton24.CheckedChanged
        TextBox2.Text = "8"

    End Sub

    'Belegung für 3 Ringe!
    Private Const grau_M = "100000000"
    Private Const grau_T = " + - 1 "

    Private Sub RadioButton37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton37.CheckedChanged
        TextBox3.Text = 0
        ' grau_M makes digits 4 and 7 give 4700000000, which crosses 1000000000 and is shown as
        ' 4.7 G Ohm.
        TextBox4.Text = grau_M
    End Sub
    Private Sub RadioButton50_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton50.CheckedChanged
        Label3.Text = " Kein Wert "
        Label4.Text = grau_T
    End Sub


    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        TextBox1.Text = "9"

    End Sub


    Private Sub RadioButton25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton25.CheckedChanged
        TextBox2.Text = "9"

    End Sub

    'Belegung für 3 Ringe!
    Private Const weiss_M = "1000000000"


    Private Sub RadioButton38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton38.CheckedChanged
        TextBox3.Text = 0
        ' weiss_M gives the largest multiplier; digits 9 and 9 give 99 G Ohm, the highest value
        ' Button2_Click can show.
        TextBox4.Text = weiss_M

    End Sub
    Private Sub RadioButton51_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton51.CheckedChanged
        ' This band has neither an _A nor a _T constant, so both labels say " Kein Wert ".
        Label3.Text = " Kein Wert "
        Label4.Text = " Kein Wert "
    End Sub


    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        TextBox1.Text = "0"

    End Sub


    Private Sub RadioButton26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton26.CheckedChanged
        TextBox2.Text = "0"

    End Sub

    'Belegung für 3 Ringe!
    Private Const keine_A = " + - 20% "
    Private Const keine_T = "Kein Wert "
    ''' <summary>
    ''' The multiplier "0" makes every product 0, so a calculation after choosing this band always
    ''' ends with "kein Wert" in Label6.
    ''' </summary>
    Private Sub RadioButton39_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton39.CheckedChanged
        TextBox3.Text = 0
        TextBox4.Text = "0"

    End Sub
    Private Sub RadioButton52_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton52.CheckedChanged
        Label3.Text = keine_A
        Label4.Text = keine_T

    End Sub


    ''' <summary>
    ''' RadioButton66 to RadioButton78 form a second set of buttons writing TextBox2, in which 66,
    ''' 67, 68 and 78 write "0". The box is shared with the RadioButton14 set, so the set changed
    ''' last decides the second digit used by both calculate buttons.
    ''' </summary>
    Private Sub RadioButton73_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton73.CheckedChanged
        TextBox2.Text = "5"

    End Sub

    Private Sub GroupBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox6.Enter

    End Sub

    Private Sub RadioButton74_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton74.CheckedChanged
        TextBox2.Text = "6"

    End Sub


    Private Sub RadioButton72_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton72.CheckedChanged
        TextBox2.Text = "4"

    End Sub


    Private Sub RadioButton71_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton71.CheckedChanged
        TextBox2.Text = "3"

    End Sub


    Private Sub RadioButton70_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton70.CheckedChanged
        TextBox2.Text = "2"

    End Sub


    Private Sub RadioButton69_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton69.CheckedChanged
        TextBox2.Text = "1"

    End Sub


    Private Sub RadioButton68_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton68.CheckedChanged
        TextBox2.Text = "0"

    End Sub


    Private Sub RadioButton67_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton67.CheckedChanged
        TextBox2.Text = "0"
    End Sub


    Private Sub RadioButton66_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton66.CheckedChanged
        TextBox2.Text = "0"

    End Sub


    Private Sub RadioButton65_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton65.CheckedChanged
        TextBox1.Text = "0"

    End Sub

    ''' <summary>
    ''' Seeding every box with "0" lets either calculate button produce a number, 0 shown with "kein
    ''' Wert", before any band is chosen; an empty box would make the string-to-Double conversion in
    ''' the multiplication throw.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = "0"
        TextBox2.Text = "0"
        TextBox3.Text = "0"
        TextBox4.Text = "0"

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' RadioButton53 to RadioButton65 set the first digit for the three-digit calculation; 53, 54,
    ''' 55 and 65 write "0".
    ''' </summary>
    Private Sub RadioButton53_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton53.CheckedChanged
        TextBox1.Text = "0"

    End Sub

    Private Sub RadioButton54_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton54.CheckedChanged
        TextBox1.Text = "0"

    End Sub

    Private Sub RadioButton79_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton79.CheckedChanged
        ' RadioButton79 to RadioButton91 set the third digit, which only Button1_Click reads; 79,
        ' 80, 81 and 91 write "0".
        TextBox3.Text = "0"

    End Sub

    Private Sub RadioButton92_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton92.CheckedChanged
        ' RadioButton92 to RadioButton104 set only the multiplier and, unlike the RadioButton27
        ' group, leave TextBox3 untouched, so the third digit chosen in its own group is kept.
        TextBox4.Text = silber_M

    End Sub

    Private Sub RadioButton105_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton105.CheckedChanged
        ' RadioButton105 to RadioButton117 repeat the band texts of RadioButton40 to RadioButton52
        ' and write the same two labels.
        Label3.Text = silber_A
        Label4.Text = " Kein Wert "

    End Sub

    Private Sub RadioButton80_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton80.CheckedChanged
        TextBox3.Text = "0"

    End Sub

    Private Sub RadioButton93_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton93.CheckedChanged
        TextBox4.Text = gold_M


    End Sub
    Private Sub RadioButton106_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton106.CheckedChanged
        Label3.Text = gold_A
        Label4.Text = " Kein Wert "

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton55_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton55.CheckedChanged
        TextBox1.Text = "0"

    End Sub

    Private Sub RadioButton81_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton81.CheckedChanged
        TextBox3.Text = "0"

    End Sub

    Private Sub RadioButton94_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton94.CheckedChanged
        ' Literal multiplier "1": digits 4, 7 and 0 give 470 Ohm unchanged.
        TextBox4.Text = "1"

    End Sub


    Private Sub RadioButton107_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton107.CheckedChanged
        Label3.Text = " Kein Wert "
        Label4.Text = schwarz_T

    End Sub
    ''' <summary>
    ''' Three-digit version of Button2_Click, with the same implicit string-to-number conversions
    ''' and the same unit scaling.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Three digit texts are concatenated before the multiplication: "4" & "7" & "0" with rot_M
        ' gives 470 times 100, which is 47000 and ends as 47 K Ohm.
        Label5.Text = (TextBox1.Text & TextBox2.Text & TextBox3.Text) * TextBox4.Text
        Label6.Text = " Ohm"

        ' The largest product is 999 times 1000000000, which this step reduces to 999, below
        ' 1000000 and 1000, so again at most one scaling applies.
        If Label5.Text >= 1000000000 Then

            'Wenn mindestens 1000000000 ohm erreicht werden, als G Ohm bezeichnen.
            Label5.Text = Label5.Text / 1000000000
            Label6.Text = " G Ohm"

        End If

        ' Example: 470 times 10000 gives 4700000, shown as 4.7 M Ohm.
        If Label5.Text >= 1000000 Then

            'Wenn mindestens 1000000 ohm erreicht werden, als M Ohm bezeichnen.

            Label5.Text = Label5.Text / 1000000
            Label6.Text = " M Ohm"

        End If

        ' Example: 100 times 10 gives 1000, which meets the threshold exactly and is shown as 1 K
        ' Ohm.
        If Label5.Text >= 1000 Then

            'Wenn mindestens 1000 ohm erreicht werden, als K Ohm bezeichnen.

            Label5.Text = Label5.Text / 1000
            Label6.Text = " K Ohm"
        End If

        ' Zero results from multiplier "0" or from all three digits being 0.
        If Label5.Text = 0 Then

            Label6.Text = "kein Wert"

        End If

    End Sub
    Private Sub RadioButton56_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton56.CheckedChanged
        TextBox1.Text = "1"

    End Sub

    Private Sub RadioButton82_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton82.CheckedChanged
        TextBox3.Text = "1"

    End Sub

    Private Sub RadioButton95_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton95.CheckedChanged
        TextBox4.Text = braun_M

    End Sub

    Private Sub RadioButton108_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton108.CheckedChanged
        Label3.Text = braun_A
        Label4.Text = braun_T


    End Sub

    Private Sub RadioButton57_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton57.CheckedChanged
        TextBox1.Text = "2"

    End Sub

    Private Sub RadioButton83_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton83.CheckedChanged
        TextBox3.Text = "2"

    End Sub

    Private Sub RadioButton96_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton96.CheckedChanged
        TextBox4.Text = rot_M


    End Sub

    Private Sub RadioButton109_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton109.CheckedChanged
        Label3.Text = rot_A
        Label4.Text = rot_T

    End Sub

    Private Sub RadioButton58_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton58.CheckedChanged
        TextBox1.Text = "3"

    End Sub

    Private Sub RadioButton84_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton84.CheckedChanged
        TextBox3.Text = "3"

    End Sub

    Private Sub RadioButton97_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton97.CheckedChanged
        TextBox4.Text = orange_M

    End Sub

    Private Sub RadioButton110_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton110.CheckedChanged
        Label3.Text = " Kein Wert "
        Label4.Text = orange_T


    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton59_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton59.CheckedChanged
        TextBox1.Text = "4"

    End Sub

    Private Sub RadioButton85_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton85.CheckedChanged
        TextBox3.Text = "4"

    End Sub

    Private Sub RadioButton98_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton98.CheckedChanged
        TextBox4.Text = gelb_M

    End Sub

    Private Sub RadioButton111_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton111.CheckedChanged
        Label3.Text = " Kein Wert "
        Label4.Text = gelb_T

    End Sub

    Private Sub RadioButton60_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton60.CheckedChanged
        TextBox1.Text = "5"

    End Sub

    Private Sub RadioButton86_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton86.CheckedChanged
        TextBox3.Text = "5"

    End Sub

    Private Sub RadioButton99_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton99.CheckedChanged
        TextBox4.Text = gruen_M

    End Sub

    Private Sub RadioButton112_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton112.CheckedChanged
        Label3.Text = gruen_A
        Label4.Text = gruen_T

    End Sub

    Private Sub RadioButton61_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton61.CheckedChanged
        TextBox1.Text = "6"

    End Sub

    Private Sub RadioButton87_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton87.CheckedChanged
        TextBox3.Text = "6"

    End Sub

    Private Sub RadioButton100_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton100.CheckedChanged
        TextBox4.Text = blau_M

    End Sub

    Private Sub RadioButton113_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton113.CheckedChanged
        Label3.Text = blau_A
        Label4.Text = blau_T


    End Sub

    Private Sub RadioButton62_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton62.CheckedChanged
        TextBox1.Text = "7"

    End Sub

    Private Sub RadioButton75_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton75.CheckedChanged
        ' RadioButton75 belongs to the RadioButton66 set and writes the second digit, sharing
        ' TextBox2 with the first tab's second band.
        TextBox2.Text = "7"

    End Sub

    Private Sub RadioButton88_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton88.CheckedChanged
        TextBox3.Text = "7"

    End Sub

    Private Sub RadioButton101_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton101.CheckedChanged
        TextBox4.Text = violett_M

    End Sub

    Private Sub RadioButton114_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton114.CheckedChanged
        Label3.Text = violett_A
        Label4.Text = violett_T

    End Sub

    Private Sub RadioButton63_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton63.CheckedChanged
        TextBox1.Text = "8"

    End Sub

    Private Sub RadioButton76_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton76.CheckedChanged
        TextBox2.Text = "8"

    End Sub

    Private Sub RadioButton89_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton89.CheckedChanged
        TextBox3.Text = "8"

    End Sub

    Private Sub RadioButton102_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton102.CheckedChanged
        TextBox4.Text = grau_M

    End Sub

    Private Sub RadioButton115_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton115.CheckedChanged
        Label3.Text = " Kein Wert "
        Label4.Text = grau_T

    End Sub

    Private Sub RadioButton64_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton64.CheckedChanged
        TextBox1.Text = "9"

    End Sub

    Private Sub RadioButton77_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton77.CheckedChanged
        TextBox2.Text = "9"

    End Sub

    Private Sub RadioButton90_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton90.CheckedChanged
        TextBox3.Text = "9"

    End Sub

    Private Sub RadioButton103_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton103.CheckedChanged
        TextBox4.Text = weiss_M

    End Sub

    Private Sub RadioButton116_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton116.CheckedChanged
        Label3.Text = " Kein Wert "
        Label4.Text = " Kein Wert "

    End Sub

    Private Sub RadioButton78_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton78.CheckedChanged
        TextBox2.Text = "0"

    End Sub

    Private Sub RadioButton91_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton91.CheckedChanged
        TextBox3.Text = "0"

    End Sub

    Private Sub RadioButton104_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton104.CheckedChanged
        ' Multiplier "0" forces a zero product, so Label6 ends as "kein Wert".
        TextBox4.Text = "0"

    End Sub

    Private Sub RadioButton117_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton117.CheckedChanged
        ' Same texts as RadioButton52, written here for the three-digit band.
        Label3.Text = keine_A
        Label4.Text = keine_T

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Passing a web address to Process.Start hands it to the shell, which opens it in the
        ' registered browser.
        Process.Start("http://www.autor-homepage.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("http://www.gemeinde-seite.example")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Show opens the form without blocking, so this calculator stays usable while hilfe is
        ' open.
        hilfe.Show() 'Neues Forumular Anzeigen
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
