''' <summary>
''' Windows form that takes two part sizes, their shapes, the clamping method per station and the
''' jaw sets on hand, and lists up to six jaw combinations with the clamp-width setting each needs.
''' Resultbutton_Click_1 reloads and adjusts the jaw range tables, then runs nested searches that
''' call Einstellwert for each jaw pairing in both part orders and store every non-negative result
''' in six parallel arrays indexed by m. Darstellung renders slot bildindex into labels, a resource
''' picture and a dial dot placed by EinstellPunktKoord, and the Next and Previous buttons move
''' bildindex. Each input handler calls LoescheFelder, which empties the arrays, sets m to -1 and
''' hides the result, so results do not outlive an input change.
''' </summary>
Public Class Hauptform

    ''' <summary>
    ''' Loop counters over jaw rows. LoescheFelder also loops with i, so it must not be called from
    ''' inside the search loops in Resultbutton_Click_1.
    ''' </summary>
    Dim i, k As Integer
    ''' <summary>
    ''' -1 means no result. During a search it is the next free result slot; after the fix-up at the
    ''' end of the search it is the number of options found, which ButtonNext, the count label and
    ''' printing rely on.
    ''' </summary>
    Dim m As Integer = -1
    ''' <summary>
    ''' Indices into the round-width arrays for part 1 and part 2. Algorithms 2 and 3 reuse p as the
    ''' last step-jaw row to try.
    ''' </summary>
    Dim o, p As Integer
    ''' <summary>
    ''' Result slot currently displayed, 0-based; -1 while nothing is shown.
    ''' </summary>
    Dim bildindex As Integer = -1
    ''' <summary>
    ''' Holds the latest Einstellwert result; only values of 0 or more are stored as options.
    ''' </summary>
    Dim wert As Single
    Dim wertrund(3) As Single
    ''' <summary>
    ''' Set to -1 when the text box does not parse, which fails every jaw range since all lower
    ''' bounds are 0 or more.
    ''' </summary>
    Dim werkstueck1, werkstueck2, werkstueckX1, werkstueckX2 As Single        'in millimeter
    ''' <summary>
    ''' Clamp widths of a round part for the three Gripp spacings; slot o pairs with
    ''' QuerGrippAbstand(o), and slot 3 is never filled.
    ''' </summary>
    Dim werkstueck1rund(3) As Single
    Dim werkstueck2rund(3) As Single
    Dim wstk1form, wstk2form As Integer                  'flach = 0, rund = 1
    ''' <summary>
    ''' Rows 0 to 2 are step jaws A to C; column 0 is the lower and column 1 the upper clamp width.
    ''' Resultbutton_Click_1 reloads the rows on each run because it shifts them in place.
    ''' </summary>
    Dim stufenbacken(3, 2) As Single
    Dim stufenbackenBuchstabe(3) As Char
    ''' <summary>
    ''' Rows 0 to 5 are carrier jaws D to I, with the same lower/upper column layout as
    ''' stufenbacken.
    ''' </summary>
    Dim traegerbacken(6, 2) As Single
    Dim traegerbackenBuchstabe(6) As Char
    Dim adapterbacken(3, 2) As Single
    Dim adapterbackenBuchstabe(3) As Char
    ''' <summary>
    ''' The six result arrays from here to querPosGrippSt2 are parallel: slot n of each describes
    ''' option n. Six slots cap the list at six options.
    ''' </summary>
    Dim backenStation1(5), backenStation2(5) As Char
    ''' <summary>
    ''' 0 when part 1 sits at station 1, 1 when the parts are swapped; Darstellung orders the size
    ''' labels by it.
    ''' </summary>
    Dim werkstkPos(5) As Integer
    ''' <summary>
    ''' Clamp-width setting for the option, as returned by Einstellwert.
    ''' </summary>
    Dim spannweitenEinstellwert(5) As Single
    ''' <summary>
    ''' Resource name of the clamping picture, or Nothing, which makes Darstellung show the
    ''' PictureBox's initial image.
    ''' </summary>
    Dim spannerBildname(5) As String
    ''' <summary>
    ''' Gripp insert spacing used at each station; 0 means none, and Darstellung then omits the
    ''' spacing text.
    ''' </summary>
    Dim querPosGrippSt1(5), querPosGrippSt2(5) As Single
    Dim punkt As Point
    ''' <summary>
    ''' Scratch coordinates written by EinstellPunktKoord.
    ''' </summary>
    Dim xwert, ywert As Integer

    ''' <summary>
    ''' Each step jaw spans 89 mm of clamping width: 0–89, 40–129 and 82–171.
    ''' </summary>
    Private Sub SetStufenbacken()
        stufenbacken(0, 0) = 0
        stufenbacken(0, 1) = 89
        stufenbackenBuchstabe(0) = "A"
        stufenbacken(1, 0) = 40
        stufenbacken(1, 1) = 129
        stufenbackenBuchstabe(1) = "B"
        stufenbacken(2, 0) = 82
        stufenbacken(2, 1) = 171
        stufenbackenBuchstabe(2) = "C"
    End Sub
    Private Sub SetTraegerbacken()
        traegerbacken(0, 0) = 10
        traegerbacken(0, 1) = 95
        traegerbackenBuchstabe(0) = "D"

        traegerbacken(1, 0) = 54
        traegerbacken(1, 1) = 139
        traegerbackenBuchstabe(1) = "E"

        traegerbacken(2, 0) = 90
        traegerbacken(2, 1) = 175
        traegerbackenBuchstabe(2) = "F"

        traegerbacken(3, 0) = 40
        traegerbacken(3, 1) = 125
        traegerbackenBuchstabe(3) = "G"

        traegerbacken(4, 0) = 84
        traegerbacken(4, 1) = 169
        traegerbackenBuchstabe(4) = "H"

        traegerbacken(5, 0) = 120
        traegerbacken(5, 1) = 205
        traegerbackenBuchstabe(5) = "I"
    End Sub

    ''' <summary>
    ''' Steps forward through slots 0 to m-1. With m = 3, bildindex goes 0, 1, 2 and then stops.
    ''' </summary>
    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        If m > 0 And bildindex < m - 1 Then
            bildindex = bildindex + 1
            Darstellung()
        End If
    End Sub

    ''' <summary>
    ''' Steps back one slot; pressing it on the first slot hides the result panel and sets bildindex
    ''' to -1, from where neither button does anything until a new calculation.
    ''' </summary>
    Private Sub ButtonPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrevious.Click
        If m > 0 And bildindex > 0 Then
            bildindex = bildindex - 1
            Darstellung()
        ElseIf bildindex = 0 Then
            Panel1.Visible = False
            Label8.Visible = False
            Label9.Text = -1
            Label9.Visible = False
            Label10.Visible = False
            Label11.Visible = False
            bildindex = -1
        End If


    End Sub

    ''' <summary>
    ''' Returns all calculation state to its empty form and hides every result control. It sets m to
    ''' -1, which also blocks printing, and input handlers call it so old options never sit next to
    ''' new inputs.
    ''' </summary>
    Sub LoescheFelder()
        i = 0
        m = -1          'Resultarray laufindex m geht von 0-x
        o = 0           ' werkstück 1 gehr von 0-x
        p = 0           ' werkstück 2 gehr von 0-x
        bildindex = -1
        wert = 0
        werkstueck1 = 0
        werkstueck2 = 0
        wstk1form = 0
        wstk2form = 0

        ' Only slots 0 to 2 of the round-width arrays are used, so those are all that get cleared.
        For i = 0 To 2
            werkstueck1rund(i) = 0
            werkstueck2rund(i) = 0
            wertrund(i) = 0
        Next

        ' Both station arrays have the same bounds (0 to 5), so one loop clears all six parallel
        ' result arrays.
        For i = LBound(backenStation1, 1) To UBound(backenStation2, 1)
            backenStation1(i) = Nothing
            backenStation2(i) = Nothing
            werkstkPos(i) = 0
            spannweitenEinstellwert(i) = 0
            spannerBildname(i) = Nothing
            querPosGrippSt1(i) = 0
            querPosGrippSt2(i) = 0
        Next i
        ywert = 0
        xwert = 0
        ' The navigation buttons are hidden here and shown again only when a calculation finds an
        ' option.
        Panel1.Visible = False
        ButtonNext.Visible = False
        ButtonPrevious.Visible = False
        Label8.Visible = False
        Label9.Visible = False
        Label10.Visible = False
        Label11.Visible = False
        PictureBox1.Image = PictureBox1.InitialImage
    End Sub

    ''' <summary>
    ''' Puts the whole form back to its start state: results cleared, inputs empty, both stations
    ''' conventional, no jaw set chosen.
    ''' </summary>
    Sub FormAnfangszustand()
        LoescheFelder()
        PictureBox1.Image = PictureBox1.InitialImage
        TextBox1.Text = Nothing
        TextBox2.Text = Nothing
        ' Unchecking a round box runs its CheckedChanged handler, which re-enables the
        ' conventional radio button and the step and adapter boxes before they are set below.
        CheckBoxRund1.Checked = False
        CheckBoxRund2.Checked = False
        RBKonvSpg1.Checked = True
        RBKonvSpg2.Checked = True
        CheckBoxTraegerB.Checked = False
        CheckBoxStufenB.Checked = False
        CheckBoxAdapterB.Checked = False

    End Sub

    ''' <summary>
    ''' Maps a clamp-width setting to the top-left corner of EinstellDot on the dial image in
    ''' PictureBox2. The point lies on a circle of radius Width/4 around a fixed spot inside the
    ''' image, at angle 50 − 8.2·einstellwert degrees. Because screen y grows downward, each added
    ''' unit moves the dot 8.2 degrees counterclockwise.
    ''' </summary>
    Function EinstellPunktKoord(ByVal einstellwert As Integer) As Point
        With PictureBox2
            ' The circle centre is Width/2.15 across the image; subtracting half the dot width
            ' centres the dot on the computed point. Example einstellwert 5: the angle is −41 + 50
            ' = 9 degrees.
            xwert = .Location.X + (.Width / 2.15) + (.Width * Math.Cos((-8.2 * einstellwert + 50) * Math.PI / 180) / 4) - (EinstellDot.Width / 2)
            ' Width, not Height, scales the sine so the path stays a circle; the result is rounded
            ' to Integer when stored in ywert.
            ywert = .Location.Y + (.Height / 1.75) + (.Width * Math.Sin((-8.2 * einstellwert + 50) * Math.PI / 180) / 4) - (EinstellDot.Height / 2)
            EinstellPunktKoord.X = xwert
            EinstellPunktKoord.Y = ywert
        End With
    End Function

    ''' <summary>
    ''' Setting of the clamp-width adjustment when part wstk1 sits at station 1 between jaws from
    ''' von1 to bis1 and part wstk2 at station 2 between jaws from von2 to bis2. Both stations close
    ''' on one spindle, so the adjustment makes up what station 1 needs beyond the travel of
    ''' station 2. A part outside its jaws' range gives -1; a negative difference stays as it is.
    ''' </summary>
    Function Einstellwert(ByVal wstk1 As Single, ByVal von1 As Single, ByVal bis1 As Single, ByVal wstk2 As Single, ByVal von2 As Single, ByVal bis2 As Single) As Single
        If wstk1 < von1 Or wstk1 > bis1 Or wstk2 < von2 Or wstk2 > bis2 Then
            Einstellwert = -1
        Else
            ' Example: part 1 = 50 on jaw D (10–95) and part 2 = 60 on jaw E (54–139) give (50 −
            ' 10) − (60 − 54) = 34. Swapped, part 1 = 50 falls below E's 54, so the result is -1.
            Einstellwert = (wstk1 - von1) - (wstk2 - von2)
        End If
    End Function

    ''' <summary>
    ''' Clamping width of a round part held by Gripp inserts that stand grippAbstand mm apart on
    ''' each jaw. 0 where the part would slip between the inserts.
    ''' </summary>
    Function SWausDurchm(ByVal durchmesser As Single, ByVal grippAbstand As Single) As Single
        ' Example: a 100 mm diameter at 96 mm spacing gives √(10000 − 9216) = 28; a 50 mm diameter
        ' at 68 mm spacing gives 0.
        If durchmesser > grippAbstand Then
            SWausDurchm = Math.Sqrt(durchmesser ^ 2 - grippAbstand ^ 2)
        Else
            SWausDurchm = 0
        End If
    End Function

    ''' <summary>
    ''' Insert spacing that SWausDurchm was given for size slot index: 96, 68 and 40 for slots 0 to 2.
    ''' </summary>
    Function QuerGrippAbstand(ByVal index As Integer) As Single
        ' Resultbutton_Click_1 fills round-width slot o with spacing 96, 68 and 40 for o = 0, 1
        ' and 2, so this formula and those calls must change together.
        QuerGrippAbstand = 96 - 28 * index
    End Function

    ''' <summary>
    ''' Carrier jaws D-F and G-I put the moving jaw in position 1-3; step jaws A-C use step 1-3,
    ''' read as adapter jaws where those stand in for the step jaws.
    ''' </summary>
    Function MobilBacke(ByVal backe As Char) As String
        ' The step/adapter wording reads the check boxes at display time. This matches the
        ' calculation because changing either box clears the result.
        Select Case backe
            Case "D", "G"
                MobilBacke = "Trägerbacke Pos. 1"
            Case "E", "H"
                MobilBacke = "Trägerbacke Pos. 2"
            Case "F", "I"
                MobilBacke = "Trägerbacke Pos. 3"
            Case Else
                If CheckBoxAdapterB.Checked And Not CheckBoxStufenB.Checked Then
                    MobilBacke = "Adapterbacke Stufe "
                Else
                    MobilBacke = "Stufenbacke Stufe "
                End If
                ' Turns the jaw letter into a step number: A → 1, B → 2, C → 3.
                MobilBacke = MobilBacke & (Asc(backe) - Asc("A") + 1)
        End Select
    End Function

    ''' <summary>
    ''' The fixed carrier jaw sits in position 1 for D-F and 2 for G-I; step and adapter jaws use the
    ''' same step on both jaws.
    ''' </summary>
    Function FixBacke(ByVal backe As Char) As String
        ' Carrier jaws name the fixed jaw position by letter group.
        Select Case backe
            Case "D", "E", "F"
                FixBacke = "Trägerbacke Pos. 1"
            Case "G", "H", "I"
                FixBacke = "Trägerbacke Pos. 2"
            Case Else
                ' Step and adapter jaws use the same step on both jaws, so the moving-jaw text is
                ' reused.
                FixBacke = MobilBacke(backe)
        End Select
    End Function

    ''' <summary>
    ''' A round part can only be gripped, so station 1 is switched to Gripp and conventional
    ''' clamping is disabled. Checking RBGripp1 unchecks RBKonvSpg1 in the same radio group.
    ''' </summary>
    Private Sub CheckBoxRund1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxRund1.CheckedChanged
        LoescheFelder()
        If CheckBoxRund1.Checked Then
            RBGripp1.Checked = True
            RBKonvSpg1.Enabled = False
            DmLabel1.Visible = True
            ' With both parts round, only carrier jaws can grip both, so the step and adapter
            ' choices are cleared and locked.
            If CheckBoxRund2.Checked Then
                CheckBoxStufenB.Enabled = False
                CheckBoxStufenB.Checked = False
                CheckBoxAdapterB.Enabled = False
                CheckBoxAdapterB.Checked = False
            End If
        Else
            ' Unchecking either round box unlocks the step and adapter choices even if the other
            ' part is still round.
            RBKonvSpg1.Enabled = True
            DmLabel1.Visible = False
            CheckBoxStufenB.Enabled = True
            CheckBoxAdapterB.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the station-1 handler for part 2.
    ''' </summary>
    Private Sub CheckBoxRund2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxRund2.CheckedChanged
        LoescheFelder()
        If CheckBoxRund2.Checked Then
            RBGripp2.Checked = True
            RBKonvSpg2.Enabled = False
            DmLabel2.Visible = True
            If CheckBoxRund1.Checked Then
                CheckBoxStufenB.Enabled = False
                CheckBoxStufenB.Checked = False
                CheckBoxAdapterB.Enabled = False
                CheckBoxAdapterB.Checked = False
            End If
        Else
            RBKonvSpg2.Enabled = True
            DmLabel2.Visible = False
            CheckBoxStufenB.Enabled = True
            CheckBoxAdapterB.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Reads the inputs, builds the jaw tables, runs whichever search algorithms the options
    ''' select, and shows the first option or a no-fit message. Every algorithm appends to the same
    ''' result arrays through m, so options from several branches can add up in one run.
    ''' </summary>
    Private Sub Resultbutton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resultbutton.Click

        ' With no jaw set checked, Dialog1 asks first; Cancel aborts. Any other answer goes on
        ' with no set checked, and then only the both-conventional search runs, limited to step
        ' jaw A.
        If CheckBoxTraegerB.Checked = False And CheckBoxStufenB.Checked = False And CheckBoxAdapterB.Checked = False Then
            DialogResult = Dialog1.ShowDialog()
            If DialogResult = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        ' Clears the last result before the arrays are refilled.
        LoescheFelder()


        ' CSng parses with the current culture, matching IsNumeric.
        If (IsNumeric(TextBox1.Text)) Then
            werkstueck1 = CSng(TextBox1.Text)
        Else
            werkstueck1 = -1
        End If

        If (IsNumeric(TextBox2.Text)) Then
            werkstueck2 = CSng(TextBox2.Text)
        Else
            werkstueck2 = -1
        End If

        wstk1form = 0
        wstk2form = 0

        'kein Placeholder mehr !!!!!
        If CheckBoxRund1.Checked = True Then

            ' Round part 1 gets a width per spacing; a diameter not above a spacing leaves 0 in
            ' that slot, and the searches skip 0 slots. Example 100 mm: slot 0 = 28, slot 1 ≈
            ' 73.3, slot 2 ≈ 91.7.
            wstk1form = 1                                                       'wstk1rund(0)=150% (64 SW)
            werkstueck1rund(2) = SWausDurchm(werkstueck1, 40)                   'wstk1rund(1)=100% (72 SW)
            werkstueck1rund(1) = SWausDurchm(werkstueck1, 68)                   'wstk1rund(2)= 75% (56 SW)
            werkstueck1rund(0) = SWausDurchm(werkstueck1, 96)

        End If
        If CheckBoxRund2.Checked = True Then

            wstk2form = 1
            ' Same widths for round part 2; slot p pairs with QuerGrippAbstand(p).
            werkstueck2rund(2) = SWausDurchm(werkstueck2, 40)
            werkstueck2rund(1) = SWausDurchm(werkstueck2, 68)
            werkstueck2rund(0) = SWausDurchm(werkstueck2, 96)

        End If

        ' The reload must come before the adjustments below, which change the tables in place;
        ' without it the +4 and −12 shifts would pile up over repeated runs.
        Call SetTraegerbacken()
        Call SetStufenbacken()

        'Sonderfall Rohteilspannung Gripp Einstellmass = Spannweite + Grippeinsatzbreite, also 2 mal 4mm
        If (RBGripp1.Checked Or RBGripp2.Checked) And (RBKonvSpg1.Checked Or RBKonvSpg2.Checked) Then
            ' Applies when one station grips and the other clamps conventionally. Example: step
            ' jaw A becomes 4–89.
            stufenbacken(0, 0) = stufenbacken(0, 0) + 4     'Einstellwerte + 4mm Grippbereich
            stufenbacken(1, 0) = stufenbacken(1, 0) + 4     'einfache Mathematik  durch Funktionsaufruf
            stufenbacken(2, 0) = stufenbacken(2, 0) + 4     'Funktion benötigt Backenstellen - Weg zur Spannweite (befindet sich im cm/100 with)
        End If

        If CheckBoxAdapterB.Checked And Not CheckBoxStufenB.Checked Then            'Adapter sind höher gezogen
            ' Adapter-only shifts A's upper bound to 84, B's lower bound to 28 (32 after the Gripp
            ' shift) and C's upper bound to 159.
            stufenbacken(0, 1) = stufenbacken(0, 1) - 5
            stufenbacken(1, 0) = stufenbacken(1, 0) - 12
            stufenbacken(2, 1) = stufenbacken(2, 1) - 12
        End If

        ' Algorithm 1: both stations grip on carrier jaws. One of four sub-searches runs, chosen
        ' by the two part shapes. Each tries every carrier pair (i at station 1, k at station 2)
        ' in both part orders.
        If RBGripp1.Checked = True And RBGripp2.Checked = True And CheckBoxTraegerB.Checked = True Then
            ' Algorithmus 1-1 Grippen Grippen parallel oder rund
            If wstk1form = 1 And wstk2form = 1 Then
                ' Only width slots above 0 are tried, so a round part too small for a spacing
                ' drops that spacing.
                For o = LBound(werkstueck1rund) To UBound(werkstueck1rund)
                    For p = LBound(werkstueck2rund) To UBound(werkstueck2rund)
                        If werkstueck1rund(o) > 0 And werkstueck2rund(p) > 0 Then
                            For i = 0 To 5
                                For k = 0 To 5

                                    wert = 0
                                    ' Part 1 at station 1 on jaw i, part 2 at station 2 on jaw k.
                                    wert = Einstellwert(werkstueck1rund(o), traegerbacken(i, 0), traegerbacken(i, 1), werkstueck2rund(p), traegerbacken(k, 0), traegerbacken(k, 1))
                                    If wert >= 0 Then
                                        If m = -1 Then
                                            m = 0
                                        End If
                                        spannweitenEinstellwert(m) = wert
                                        backenStation1(m) = traegerbackenBuchstabe(i)
                                        backenStation2(m) = traegerbackenBuchstabe(k)
                                        ' Picture name such as "D_E_1"; the suffix "_1" is used
                                        ' for two round gripped parts.
                                        spannerBildname(m) = backenStation1(m) & "_" & backenStation2(m) & "_1"
                                        werkstkPos(m) = 0                   'Werkzeug 1 wird an Pos A eingespannt
                                        querPosGrippSt1(m) = QuerGrippAbstand(o)
                                        querPosGrippSt2(m) = QuerGrippAbstand(p)
                                        ' Once m is on the last slot it is not advanced. Exit For
                                        ' leaves only the k loop, so later fits write that slot
                                        ' again; the check after all searches then counts it.
                                        If m >= UBound(spannweitenEinstellwert) Then
                                            Exit For
                                        End If
                                        m = m + 1
                                    End If

                                    wert = 0
                                    ' Same jaw pair with the parts swapped: part 2 at station 1,
                                    ' part 1 at station 2.
                                    wert = Einstellwert(werkstueck2rund(p), traegerbacken(i, 0), traegerbacken(i, 1), werkstueck1rund(o), traegerbacken(k, 0), traegerbacken(k, 1))
                                    If wert >= 0 Then
                                        If m = -1 Then
                                            m = 0
                                        End If
                                        spannweitenEinstellwert(m) = wert
                                        backenStation1(m) = traegerbackenBuchstabe(i)
                                        backenStation2(m) = traegerbackenBuchstabe(k)
                                        spannerBildname(m) = backenStation1(m) & "_" & backenStation2(m) & "_1"
                                        ' Marks the swapped order so Darstellung lists part 2
                                        ' first.
                                        werkstkPos(m) = 1
                                        ' The spacing follows the part, so station 1 now takes
                                        ' part 2's spacing index p.
                                        querPosGrippSt1(m) = QuerGrippAbstand(p)
                                        querPosGrippSt2(m) = QuerGrippAbstand(o)
                                        If m >= UBound(spannweitenEinstellwert) Then
                                            Exit For
                                        End If
                                        m = m + 1
                                    End If

                                Next k
                            Next i
                        End If
                    Next p
                Next o
            End If

            ' Round part 1 with flat part 2: the flat part's size is its clamp width, and its
            ' station gets spacing 0 and no picture.
            If wstk1form = 1 And wstk2form = 0 Then
                For o = LBound(werkstueck1rund) To UBound(werkstueck1rund)
                    If werkstueck1rund(o) > 0 And werkstueck2 > 0 Then
                        For i = 0 To 5
                            For k = 0 To 5
                                wert = 0
                                wert = Einstellwert(werkstueck1rund(o), traegerbacken(i, 0), traegerbacken(i, 1), werkstueck2, traegerbacken(k, 0), traegerbacken(k, 1))
                                If wert >= 0 Then
                                    If m = -1 Then
                                        m = 0
                                    End If
                                    spannweitenEinstellwert(m) = wert
                                    backenStation1(m) = traegerbackenBuchstabe(i)
                                    backenStation2(m) = traegerbackenBuchstabe(k)
                                    ' No picture for mixed shapes; Darstellung falls back to the
                                    ' initial image.
                                    spannerBildname(m) = Nothing
                                    werkstkPos(m) = 0
                                    querPosGrippSt1(m) = QuerGrippAbstand(o)
                                    querPosGrippSt2(m) = 0
                                    If m >= UBound(spannweitenEinstellwert) Then
                                        Exit For
                                    End If
                                    m = m + 1
                                End If

                                wert = 0
                                wert = Einstellwert(werkstueck2, traegerbacken(i, 0), traegerbacken(i, 1), werkstueck1rund(o), traegerbacken(k, 0), traegerbacken(k, 1))
                                If wert >= 0 Then
                                    If m = -1 Then
                                        m = 0
                                    End If
                                    spannweitenEinstellwert(m) = wert
                                    backenStation1(m) = traegerbackenBuchstabe(i)
                                    backenStation2(m) = traegerbackenBuchstabe(k)
                                    spannerBildname(m) = Nothing
                                    werkstkPos(m) = 1
                                    querPosGrippSt1(m) = 0
                                    querPosGrippSt2(m) = QuerGrippAbstand(o)
                                    If m >= UBound(spannweitenEinstellwert) Then
                                        Exit For
                                    End If
                                    m = m + 1
                                End If
                            Next k
                        Next i
                    End If
                Next o
            End If

            ' Flat part 1 with round part 2, the mirror of the previous case.
            If wstk1form = 0 And wstk2form = 1 Then
                For o = LBound(werkstueck2rund) To UBound(werkstueck2rund)
                    If werkstueck1 > 0 And werkstueck2rund(o) > 0 Then
                        For i = 0 To 5
                            For k = 0 To 5
                                wert = 0
                                wert = Einstellwert(werkstueck1, traegerbacken(i, 0), traegerbacken(i, 1), werkstueck2rund(o), traegerbacken(k, 0), traegerbacken(k, 1))
                                If wert >= 0 Then
                                    If m = -1 Then
                                        m = 0
                                    End If
                                    spannweitenEinstellwert(m) = wert
                                    backenStation1(m) = traegerbackenBuchstabe(i)
                                    backenStation2(m) = traegerbackenBuchstabe(k)
                                    spannerBildname(m) = Nothing
                                    querPosGrippSt1(m) = 0
                                    querPosGrippSt2(m) = QuerGrippAbstand(o)
                                    werkstkPos(m) = 0
                                    If m >= UBound(spannweitenEinstellwert) Then
                                        Exit For
                                    End If
                                    m = m + 1
                                End If

                                wert = 0
                                wert = Einstellwert(werkstueck2rund(o), traegerbacken(i, 0), traegerbacken(i, 1), werkstueck1, traegerbacken(k, 0), traegerbacken(k, 1))
                                If wert >= 0 Then
                                    If m = -1 Then
                                        m = 0
                                    End If
                                    spannweitenEinstellwert(m) = wert
                                    backenStation1(m) = traegerbackenBuchstabe(i)
                                    backenStation2(m) = traegerbackenBuchstabe(k)
                                    spannerBildname(m) = Nothing
                                    werkstkPos(m) = 1
                                    querPosGrippSt1(m) = QuerGrippAbstand(o)
                                    querPosGrippSt2(m) = 0
                                    If m >= UBound(spannweitenEinstellwert) Then
                                        Exit For
                                    End If
                                    m = m + 1
                                End If
                            Next k
                        Next i
                    End If
                Next o
            End If

            ' Both parts flat and gripped on carrier jaws. Example: parts 50 and 60 on D at
            ' station 1 and E at station 2 give 34 as "D_E_0"; the swapped order fails because 50
            ' is below E's 54.
            If wstk1form = 0 And wstk2form = 0 Then
                For i = 0 To 5
                    For k = 0 To 5
                        wert = 0
                        wert = Einstellwert(werkstueck1, traegerbacken(i, 0), traegerbacken(i, 1), werkstueck2, traegerbacken(k, 0), traegerbacken(k, 1))
                        If wert >= 0 Then
                            If m = -1 Then
                                m = 0
                            End If
                            spannweitenEinstellwert(m) = wert
                            backenStation1(m) = traegerbackenBuchstabe(i)
                            backenStation2(m) = traegerbackenBuchstabe(k)
                            spannerBildname(m) = backenStation1(m) & "_" & backenStation2(m) & "_0"  ' "_0" = Werkstücke Backen Strasse
                            werkstkPos(m) = 0
                            If m >= UBound(spannweitenEinstellwert) Then
                                Exit For
                            End If
                            m = m + 1
                        End If
                        wert = 0
                        wert = Einstellwert(werkstueck2, traegerbacken(i, 0), traegerbacken(i, 1), werkstueck1, traegerbacken(k, 0), traegerbacken(k, 1))
                        If wert >= 0 Then
                            If m = -1 Then
                                m = 0
                            End If
                            spannweitenEinstellwert(m) = wert
                            backenStation1(m) = traegerbackenBuchstabe(i)
                            backenStation2(m) = traegerbackenBuchstabe(k)
                            spannerBildname(m) = backenStation1(m) & "_" & backenStation2(m) & "_0"
                            werkstkPos(m) = 1
                            If m >= UBound(spannweitenEinstellwert) Then
                                Exit For
                            End If
                            m = m + 1
                        End If
                    Next k
                Next i
            End If
        End If

        'Algorithmus 2 Grippen konventionell Spannung oder konv. Spg-Grippen
        If (RBKonvSpg1.Checked And RBGripp2.Checked Or RBGripp1.Checked And RBKonvSpg2.Checked) And CheckBoxTraegerB.Checked = True And (CheckBoxStufenB.Checked Or CheckBoxAdapterB.Checked) Then

            ' The enclosing test reads as (station 1 conventional And station 2 gripping) Or
            ' (station 1 gripping And station 2 conventional), since And binds tighter than Or;
            ' carrier jaws and step or adapter jaws must also be checked. p is the last step-jaw
            ' row tried: 2 covers A to C, 0 would try only A.
            If CheckBoxAdapterB.Checked = False And CheckBoxStufenB.Checked = False Then
                p = 0
            Else
                p = 2
            End If
            'Algorithmus2-A Grippen Stufenbacken
            If wstk1form = 1 And wstk2form = 0 Then
                ' Algorithm 2-A: round part 1 forces gripping at station 1, so station 2 is the
                ' conventional one. The round part sits on carrier jaws and the flat part on step
                ' jaws, in both orders; the step ranges already include the Gripp shift.
                For o = LBound(werkstueck1rund) To UBound(werkstueck1rund)
                    If werkstueck1rund(o) > 0 And werkstueck2 > 0 Then
                        For i = 0 To 5
                            For k = 0 To p
                                wert = 0
                                wert = Einstellwert(werkstueck1rund(o), traegerbacken(i, 0), traegerbacken(i, 1), werkstueck2, stufenbacken(k, 0), stufenbacken(k, 1))
                                If wert >= 0 Then
                                    If m = -1 Then
                                        m = 0
                                    End If
                                    spannweitenEinstellwert(m) = wert
                                    backenStation1(m) = traegerbackenBuchstabe(i)
                                    backenStation2(m) = stufenbackenBuchstabe(k)
                                    spannerBildname(m) = Nothing
                                    werkstkPos(m) = 0
                                    querPosGrippSt1(m) = QuerGrippAbstand(o)
                                    querPosGrippSt2(m) = 0
                                    If m >= UBound(spannweitenEinstellwert) Then
                                        Exit For
                                    End If
                                    m = m + 1
                                End If

                                wert = 0
                                ' Swapped order: flat part 2 on step jaw k at station 1, round
                                ' part 1 on carrier jaw i at station 2.
                                wert = Einstellwert(werkstueck2, stufenbacken(k, 0), stufenbacken(k, 1), werkstueck1rund(o), traegerbacken(i, 0), traegerbacken(i, 1))
                                If wert >= 0 Then
                                    If m = -1 Then
                                        m = 0
                                    End If
                                    spannweitenEinstellwert(m) = wert
                                    backenStation1(m) = stufenbackenBuchstabe(k)
                                    backenStation2(m) = traegerbackenBuchstabe(i)
                                    spannerBildname(m) = Nothing
                                    werkstkPos(m) = 1
                                    querPosGrippSt1(m) = 0
                                    querPosGrippSt2(m) = QuerGrippAbstand(o)
                                    If m >= UBound(spannweitenEinstellwert) Then
                                        Exit For
                                    End If
                                    m = m + 1
                                End If

                            Next k
                        Next i
                    End If
                Next o
            End If

            ' Round part 2 forces gripping at station 2, so only this station combination can
            ' reach here.
            If RBKonvSpg1.Checked = True And RBGripp2.Checked = True Then                               'Algorithmus 2-B Grippen Stufenbacken
                If wstk1form = 0 And wstk2form = 1 Then
                    For o = LBound(werkstueck2rund) To UBound(werkstueck2rund)
                        If werkstueck1 > 0 And werkstueck2rund(o) > 0 Then
                            For i = 0 To 5
                                For k = 0 To p
                                    wert = 0
                                    ' Flat part 1 on step jaw k at station 1, round part 2 on
                                    ' carrier jaw i at station 2.
                                    wert = Einstellwert(werkstueck1, stufenbacken(k, 0), stufenbacken(k, 1), werkstueck2rund(o), traegerbacken(i, 0), traegerbacken(i, 1))
                                    If wert >= 0 Then
                                        If m = -1 Then
                                            m = 0
                                        End If
                                        spannweitenEinstellwert(m) = wert
                                        backenStation1(m) = stufenbackenBuchstabe(k)
                                        backenStation2(m) = traegerbackenBuchstabe(i)
                                        spannerBildname(m) = Nothing
                                        querPosGrippSt1(m) = 0
                                        querPosGrippSt2(m) = QuerGrippAbstand(o)
                                        werkstkPos(m) = 0
                                        If m >= UBound(spannweitenEinstellwert) Then
                                            Exit For
                                        End If
                                        m = m + 1
                                    End If

                                    wert = 0
                                    wert = Einstellwert(werkstueck2rund(o), traegerbacken(i, 0), traegerbacken(i, 1), werkstueck1, stufenbacken(k, 0), stufenbacken(k, 1))
                                    If wert >= 0 Then
                                        If m = -1 Then
                                            m = 0
                                        End If
                                        spannweitenEinstellwert(m) = wert
                                        backenStation1(m) = traegerbackenBuchstabe(i)
                                        backenStation2(m) = stufenbackenBuchstabe(k)
                                        spannerBildname(m) = Nothing
                                        werkstkPos(m) = 1
                                        querPosGrippSt1(m) = QuerGrippAbstand(o)
                                        querPosGrippSt2(m) = 0
                                        If m >= UBound(spannweitenEinstellwert) Then
                                            Exit For
                                        End If
                                        m = m + 1
                                    End If
                                Next k
                            Next i
                        End If
                    Next o
                End If
            End If

            ' Both parts flat, station 1 conventional: the part at station 1 goes on step jaws and
            ' the part at station 2 on carrier jaws. The presets of -1 are overwritten by the
            ' call.
            If RBKonvSpg1.Checked = True And RBGripp2.Checked = True Then
                If wstk1form = 0 And wstk2form = 0 Then
                    If werkstueck1 > 0 And werkstueck2 > 0 Then
                        For i = 0 To 5
                            For k = 0 To p
                                wert = -1
                                wert = Einstellwert(werkstueck1, stufenbacken(k, 0), stufenbacken(k, 1), werkstueck2, traegerbacken(i, 0), traegerbacken(i, 1))
                                If wert >= 0 Then
                                    If m = -1 Then
                                        m = 0
                                    End If
                                    spannweitenEinstellwert(m) = wert
                                    backenStation1(m) = stufenbackenBuchstabe(k)
                                    backenStation2(m) = traegerbackenBuchstabe(i)
                                    spannerBildname(m) = backenStation1(m) & "_" & backenStation2(m) & "_0"

                                    querPosGrippSt1(m) = 0
                                    querPosGrippSt2(m) = 0
                                    werkstkPos(m) = 0
                                    If m >= UBound(spannweitenEinstellwert) Then
                                        Exit For
                                    End If
                                    m = m + 1
                                End If

                                wert = -1
                                ' Swapped: part 2 on carrier jaw i at station 1, part 1 on step
                                ' jaw k at station 2.
                                wert = Einstellwert(werkstueck2, traegerbacken(i, 0), traegerbacken(i, 1), werkstueck1, stufenbacken(k, 0), stufenbacken(k, 1))
                                If wert >= 0 Then
                                    If m = -1 Then
                                        m = 0
                                    End If
                                    spannweitenEinstellwert(m) = wert
                                    backenStation1(m) = traegerbackenBuchstabe(i)
                                    backenStation2(m) = stufenbackenBuchstabe(k)
                                    spannerBildname(m) = backenStation1(m) & "_" & backenStation2(m) & "_0"

                                    werkstkPos(m) = 1
                                    querPosGrippSt1(m) = 0
                                    querPosGrippSt2(m) = 0
                                    If m >= UBound(spannweitenEinstellwert) Then
                                        Exit For
                                    End If
                                    m = m + 1
                                End If

                            Next k
                        Next i
                    End If
                End If
            End If

            ' Both parts flat, station 1 gripping: carrier jaws at station 1 and step jaws at
            ' station 2, in both part orders.
            If RBGripp1.Checked = True And RBKonvSpg2.Checked = True Then
                If wstk1form = 0 And wstk2form = 0 Then
                    If werkstueck1 > 0 And werkstueck2 > 0 Then
                        For i = 0 To 5
                            For k = 0 To p
                                wert = -1
                                wert = Einstellwert(werkstueck1, traegerbacken(i, 0), traegerbacken(i, 1), werkstueck2, stufenbacken(k, 0), stufenbacken(k, 1))
                                If wert >= 0 Then
                                    If m = -1 Then
                                        m = 0
                                    End If
                                    spannweitenEinstellwert(m) = wert
                                    backenStation1(m) = traegerbackenBuchstabe(i)
                                    backenStation2(m) = stufenbackenBuchstabe(k)
                                    spannerBildname(m) = backenStation1(m) & "_" & backenStation2(m) & "_0"
                                    querPosGrippSt1(m) = 0
                                    querPosGrippSt2(m) = 0
                                    werkstkPos(m) = 0
                                    If m >= UBound(spannweitenEinstellwert) Then
                                        Exit For
                                    End If
                                    m = m + 1
                                End If

                                wert = -1
                                wert = Einstellwert(werkstueck2, stufenbacken(k, 0), stufenbacken(k, 1), werkstueck1, traegerbacken(i, 0), traegerbacken(i, 1))
                                If wert >= 0 Then
                                    If m = -1 Then
                                        m = 0
                                    End If
                                    spannweitenEinstellwert(m) = wert
                                    backenStation1(m) = stufenbackenBuchstabe(k)
                                    backenStation2(m) = traegerbackenBuchstabe(i)
                                    spannerBildname(m) = backenStation1(m) & "_" & backenStation2(m) & "_0"
                                    werkstkPos(m) = 1
                                    querPosGrippSt1(m) = 0
                                    querPosGrippSt2(m) = 0
                                    If m >= UBound(spannweitenEinstellwert) Then
                                        Exit For
                                    End If
                                    m = m + 1
                                End If
                            Next k
                        Next i
                    End If
                End If
            End If
        End If

        ' Algorithm 3: both stations conventional on step jaws, with no carrier-jaw condition.
        ' Round parts force gripping through their check-box handlers, so both parts are flat
        ' here.
        If RBKonvSpg1.Checked = True And RBKonvSpg2.Checked = True Then
            If CheckBoxStufenB.Checked = False And CheckBoxAdapterB.Checked = False Then
                p = 0
            Else
                p = 2
            End If
            ' Tries every step-jaw pair (i, k) from rows 0 to p in both part orders; with p = 0
            ' only the pair A_A is tested.
            If wstk1form = 0 And wstk1form = 0 Then

                For i = 0 To p
                    For k = 0 To p
                        wert = 0
                        wert = Einstellwert(werkstueck1, stufenbacken(i, 0), stufenbacken(i, 1), werkstueck2, stufenbacken(k, 0), stufenbacken(k, 1))
                        If wert >= 0 Then
                            If m = -1 Then
                                m = 0
                            End If
                            spannweitenEinstellwert(m) = wert
                            backenStation1(m) = stufenbackenBuchstabe(i)
                            backenStation2(m) = stufenbackenBuchstabe(k)
                            spannerBildname(m) = backenStation1(m) & "_" & backenStation2(m) & "_0"
                            werkstkPos(m) = 0

                            If m >= UBound(spannweitenEinstellwert) Then
                                Exit For
                            End If
                            m = m + 1
                        End If
                        wert = 0
                        wert = Einstellwert(werkstueck2, stufenbacken(i, 0), stufenbacken(i, 1), werkstueck1, stufenbacken(k, 0), stufenbacken(k, 1))
                        If wert >= 0 Then
                            If m = -1 Then
                                m = 0
                            End If
                            spannweitenEinstellwert(m) = wert
                            backenStation1(m) = stufenbackenBuchstabe(i)
                            backenStation2(m) = stufenbackenBuchstabe(k)
                            spannerBildname(m) = backenStation1(m) & "_" & backenStation2(m) & "_0"
                            werkstkPos(m) = 1

                            If m >= UBound(spannweitenEinstellwert) Then
                                Exit For
                            End If
                            m = m + 1
                        End If
                    Next k
                Next i
            End If
        End If


        ' With six or more fits m stays on the last slot, which is filled too; count it.
        If m = UBound(spannweitenEinstellwert) AndAlso backenStation1(m) <> Nothing Then
            ' Turns the last slot's index into a count, so m = 6.
            m = m + 1
        End If

        ' m is now the number of options. Example: 3 fits leave m = 3, the count label shows 3,
        ' and ButtonNext stops at slot 2.
        If m >= 0 Then
            Label8.Text = "Einspannmöglichkeit"
            ButtonNext.Visible = True
            ButtonPrevious.Visible = True
            Label11.Text = CStr(m)
            bildindex = 0
            Darstellung()
        Else
            ' The result panel stays hidden; only the message label appears.
            Label8.Visible = True
            Label8.Text = "Keine Spannmöglichkeit !!!"
        End If

    End Sub

    ''' <summary>
    ''' Setting Text inside this handler raises the event again, so trailing characters are stripped
    ''' one at a time until the text parses or is empty. Example: "1x2" becomes "1x" and then "1".
    ''' </summary>
    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If Not IsNumeric(TextBox1.Text) Then
            If Len(TextBox1.Text) > 1 Then
                TextBox1.Text = Microsoft.VisualBasic.Left(TextBox1.Text, Len(TextBox1.Text) - 1)
            Else
                TextBox1.Clear()
            End If
        End If
        LoescheFelder()
    End Sub

    ''' <summary>
    ''' Same trimming for part 2's size.
    ''' </summary>
    Private Sub TextBox2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If Not IsNumeric(TextBox2.Text) Then
            If Len(TextBox2.Text) > 1 Then
                TextBox2.Text = Microsoft.VisualBasic.Left(TextBox2.Text, Len(TextBox2.Text) - 1)
            Else
                TextBox2.Clear()
            End If
        End If
        LoescheFelder()

    End Sub

    ''' <summary>
    ''' Resets the whole form for a new calculation.
    ''' </summary>
    Private Sub NeueBerechnungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeueBerechnungToolStripMenuItem.Click
        Call FormAnfangszustand()
    End Sub

    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        ' m is -1 until a calculation finds an option. After Previous hides the panel, m stays
        ' set, so the texts and picture last shown are copied.
        If m <> -1 Then

            Druckform.Label3.Text = Label3.Text
            Druckform.Label6.Text = Label6.Text
            Druckform.LblMobil1.Text = LblMobil1.Text
            Druckform.LblFix1.Text = LblFix1.Text
            Druckform.Label13.Text = Label13.Text
            Druckform.Label7.Text = Label7.Text
            Druckform.LblMobil2.Text = LblMobil2.Text
            Druckform.LblFix2.Text = LblFix2.Text
            Druckform.LblSWEinstellung.Text = LblSWEinstellung.Text
            Druckform.PictureBox1.Image = PictureBox1.Image
            ' Druckform takes the main form's size and is shown modally.
            Druckform.Size = Size
            Druckform.ShowDialog()

        Else
            MsgBox("Keine Inhalte zum Drucken vorhanden")
        End If
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        ' Shown non-modally, so the main form stays usable.
        Dialog2.Show()
    End Sub

    Private Sub HilfeAnzeigenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeAnzeigenToolStripMenuItem.Click
        Hilfedialog.Show()
    End Sub

    Sub Darstellung()
        Panel1.Visible = True
        Label8.Visible = True
        Label9.Text = bildindex + 1
        Label9.Visible = True
        Label10.Visible = True
        Label11.Visible = True
        LblMobil1.Visible = True
        If querPosGrippSt1(bildindex) > 0 Then
            LblMobil1.Text = "Mobilbacke: " & MobilBacke(backenStation1(bildindex)) & " Grippabst.: " & querPosGrippSt1(bildindex)
        Else
            LblMobil1.Text = "Mobilbacke: " & MobilBacke(backenStation1(bildindex))
        End If

        LblFix1.Visible = True
        If querPosGrippSt1(bildindex) > 0 Then
            LblFix1.Text = "Fixbacke: " & FixBacke(backenStation1(bildindex)) & " Grippabst.: " & querPosGrippSt1(bildindex)
        Else
            LblFix1.Text = "Fixbacke: " & FixBacke(backenStation1(bildindex))
        End If
        LblMobil2.Visible = True
        If querPosGrippSt2(bildindex) > 0 Then
            LblMobil2.Text = "Mobilbacke: " & MobilBacke(backenStation2(bildindex)) & " Grippabst.: " & querPosGrippSt2(bildindex)
        Else
            LblMobil2.Text = "Mobilbacke: " & MobilBacke(backenStation2(bildindex))
        End If
        LblFix2.Visible = True
        If querPosGrippSt2(bildindex) > 0 Then
            LblFix2.Text = "Fixbacke: " & FixBacke(backenStation2(bildindex)) & " Grippabst.: " & querPosGrippSt2(bildindex)
        Else
            LblFix2.Text = "Fixbacke: " & FixBacke(backenStation2(bildindex))
        End If

        LblSWEinstellung.Text = Math.Round(spannweitenEinstellwert(bildindex), 1)
        PictureBox2.Visible = True
        EinstellDot.Visible = True
        EinstellDot.Location = EinstellPunktKoord(CInt(spannweitenEinstellwert(bildindex)))
        If werkstkPos(bildindex) = 0 Then
            Label6.Text = "1. Werkstück: " & werkstueck1 & "mm"
            Label7.Text = "2. Werkstück: " & werkstueck2 & "mm"
        ElseIf werkstkPos(bildindex) = 1 Then
            Label6.Text = "2. Werkstück: " & werkstueck2 & "mm"
            Label7.Text = "1. Werkstück: " & werkstueck1 & "mm"
        End If

        If Not IsNothing(spannerBildname(bildindex)) Then
            Try
                PictureBox1.Image = My.Resources.ResourceManager.GetObject(spannerBildname(bildindex))
            Catch ex As Exception
                MsgBox("Abbildung nicht verfügbar !")
            End Try
        Else
            PictureBox1.Image = PictureBox1.InitialImage
        End If
    End Sub

    Private Sub IxrirexHomepageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IxrirexHomepageToolStripMenuItem.Click
        Try                                                                             ' Open web page of chosen homepage
            ' Hands the web address to the system's default handler; any failure is swallowed
            ' without a message.
            System.Diagnostics.Process.Start("http://www.vise-maker.example")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each clamping-method change clears the result. A radio switch raises CheckedChanged on both
    ''' buttons involved, so LoescheFelder runs twice.
    ''' </summary>
    Private Sub RBKonvSpg1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBKonvSpg1.CheckedChanged
        LoescheFelder()
    End Sub

    Private Sub RBGripp1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBGripp1.CheckedChanged
        LoescheFelder()
    End Sub

    Private Sub RBGripp2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBGripp2.CheckedChanged
        LoescheFelder()
    End Sub

    Private Sub RBKonvSpg2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBKonvSpg2.CheckedChanged
        LoescheFelder()
    End Sub

    ''' <summary>
    ''' Jaw-set changes also decide which tables the search uses, so the result is cleared.
    ''' </summary>
    Private Sub CheckBoxTraegerB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTraegerB.CheckedChanged
        LoescheFelder()
    End Sub

    Private Sub CheckBoxStufenB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxStufenB.CheckedChanged
        LoescheFelder()
    End Sub

    Private Sub CheckBoxAdapterB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAdapterB.CheckedChanged
        LoescheFelder()
    End Sub

    ''' <summary>
    ''' Only sets the tooltips; the start values of the controls come from the designer.
    ''' </summary>
    Private Sub Hauptform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        With ToolTip1
            .SetToolTip(TextBox1, "Grösse des zu spannenden Werkstücks in mm")
            .SetToolTip(TextBox2, "Grösse des zu spannenden Werkstücks in mm")
            .SetToolTip(RBKonvSpg1, "Spannen von parallelen vorbearbeiteten Flächen")
            .SetToolTip(RBKonvSpg2, "Spannen von parallelen vorbearbeiteten Flächen")
            .SetToolTip(RBGripp1, "Spannen mit Grippeinsätzen mit Formschluss")
            .SetToolTip(RBGripp2, "Spannen mit Grippeinsätzen mit Formschluss")
            .SetToolTip(CheckBoxRund1, "Spannen von runden Werkstücken")
            .SetToolTip(CheckBoxRund2, "Spannen von runden Werkstücken")
            .SetToolTip(CheckBoxTraegerB, "mit Uni-Grippset zum Grippen oder über vordere Spannflächen für parallele Werkstücke")
            .SetToolTip(CheckBoxStufenB, "für parallele Werkstücke")
            .SetToolTip(CheckBoxAdapterB, "höhere Backen für parallele Werkstücke")
        End With
    End Sub
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
    End Sub
End Class
