<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One test a job of the program, driven through Hauptform as a person would.
''' </summary>
Partial Public Class HauptformTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh form per test, as xUnit builds the class anew each time; tests run one at a time
    ''' since the helpers search the process-wide Application.OpenForms.
    ''' </summary>
    Private ReadOnly form As New Hauptform()

    Public Sub New()
        ' Shown so that the Visible checks mean something: WinForms reports every control as
        ' hidden while its form is.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Types both sizes, ticks the given boxes and clicks Resultbutton; it never unticks, so boxes
    ''' ticked earlier still count, and with none ticked the click opens Dialog1.
    ''' </summary>
    Private Sub Berechne(ByVal groesse1 As String, ByVal groesse2 As String, ByVal ParamArray backen() As CheckBox)
        form.TextBox1.Text = groesse1
        form.TextBox2.Text = groesse2
        For Each backe As CheckBox In backen
            backe.Checked = True
        Next
        form.Resultbutton.PerformClick()
    End Sub

    ''' <summary>
    ''' Answers the next modal Dialog1 from a timer, as a person would click its button.
    ''' </summary>
    Private Sub BeantworteDialog1(ByVal antwort As DialogResult)
        ' Started before the click because the click stays inside ShowDialog until Dialog1 closes;
        ' this Forms timer ticks in that dialog's message loop.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' Polls every 100 ms; setting DialogResult on a modal form
                                   ' closes it and makes ShowDialog return that value.
                                   Dim dialog = Application.OpenForms.OfType(Of Dialog1)().FirstOrDefault(Function(f) f.Visible)
                                   If dialog IsNot Nothing Then
                                       timer.Stop()
                                       dialog.DialogResult = antwort
                                   End If
                               End Sub
        timer.Start()
    End Sub

    Private Shared Function OffenesFenster(Of T As Form)() As T
        ' DoEvents first lets pending messages run, so a form just opened or closed is reflected;
        ' Nothing means no visible form of type T.
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
    End Function

    ''' <summary>
    ''' Reaches the start as the program makes it, without running its message loop.
    ''' </summary>
    Friend Class Anwendung
        Inherits Global.WindowsApplication1.My.MyApplication

        Function Hauptfenster() As Form
            ' OnCreateMainForm sets MainForm as the program's start does; Run is not called, so no
            ' message loop starts.
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub Start_OeffnetHauptformAufDerEingabe()
        Using haupt As Hauptform = New Anwendung().Hauptfenster()
            haupt.Show()

            Assert.EndsWith(" - Spannweitenrechner", haupt.Text)
            Assert.True(haupt.GroupBox1.Visible And haupt.GroupBox2.Visible And haupt.GroupBox3.Visible)
            Assert.False(haupt.Panel1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub KonventionelleSpannung_AufStufenbacken()
        Berechne("50", "30", form.CheckBoxStufenB)

        Assert.True(form.Panel1.Visible)
        Assert.Equal("Einspannmöglichkeit", form.Label8.Text)
        Assert.Equal("1", form.Label9.Text)
        Assert.Equal("2", form.Label11.Text)
        Assert.Equal("1. Werkstück: 50mm", form.Label6.Text)
        Assert.Equal("Mobilbacke: Stufenbacke Stufe 1", form.LblMobil1.Text)
        Assert.Equal("Fixbacke: Stufenbacke Stufe 1", form.LblFix1.Text)
        Assert.Equal("Mobilbacke: Stufenbacke Stufe 1", form.LblMobil2.Text)
        Assert.Equal(20.0!, CSng(form.LblSWEinstellung.Text))
        Assert.True(form.EinstellDot.Visible)
        ' Only requires the dot to sit where EinstellPunktKoord places the setting 20.
        Assert.Equal(form.EinstellPunktKoord(20), form.EinstellDot.Location)
        Assert.NotSame(form.PictureBox1.InitialImage, form.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub GrippAufBeidenStationen_RundeUndFlacheWerkstuecke()
        ' Ø50 between inserts 40 apart clamps at 30, Ø45 at 20.6: 20 - 10.6 on carrier jaws D.
        form.CheckBoxRund1.Checked = True
        form.CheckBoxRund2.Checked = True
        Berechne("50", "45", form.CheckBoxTraegerB)

        Assert.Equal("1", form.Label11.Text)
        Assert.Equal("Mobilbacke: Trägerbacke Pos. 1 Grippabst.: 40", form.LblMobil1.Text)
        Assert.Equal("Fixbacke: Trägerbacke Pos. 1 Grippabst.: 40", form.LblFix2.Text)
        Assert.Equal(9.4!, CSng(form.LblSWEinstellung.Text))
        Assert.NotSame(form.PictureBox1.InitialImage, form.PictureBox1.Image)

        ' A round part beside a flat one: only the round one shows its insert spacing, and the
        ' setup has no picture of its own.
        form.CheckBoxRund2.Checked = False
        form.RBGripp2.Checked = True
        ' No box is passed: CheckBoxTraegerB is still ticked from above, so Dialog1 does not
        ' appear.
        Berechne("50", "25")

        Assert.Equal("1", form.Label11.Text)
        Assert.Equal("Mobilbacke: Trägerbacke Pos. 1 Grippabst.: 40", form.LblMobil1.Text)
        Assert.Equal("Mobilbacke: Trägerbacke Pos. 1", form.LblMobil2.Text)
        ' Ø50 still gives 20 on D, the flat 25 gives 15 on the same scale: 20 - 15 = 5.
        Assert.Equal(5.0!, CSng(form.LblSWEinstellung.Text))
        Assert.Same(form.PictureBox1.InitialImage, form.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub GrippUndKonventionell_TraegerUndStufenbacken()
        ' The Gripp inserts add 4 mm to the step jaws: 50 on D (40) less 30 on A (26).
        form.RBGripp1.Checked = True
        Berechne("50", "30", form.CheckBoxTraegerB, form.CheckBoxStufenB)

        Assert.Equal("2", form.Label11.Text)
        Assert.Equal("Mobilbacke: Trägerbacke Pos. 1", form.LblMobil1.Text)
        Assert.Equal("Fixbacke: Trägerbacke Pos. 1", form.LblFix1.Text)
        Assert.Equal("Mobilbacke: Stufenbacke Stufe 1", form.LblMobil2.Text)
        Assert.Equal(14.0!, CSng(form.LblSWEinstellung.Text))

        ' Ø50 clamps at 30 on D; 84 still fits adapter row A (4-84): 80 less 20.
        form.CheckBoxStufenB.Checked = False
        form.CheckBoxRund1.Checked = True
        ' CheckBoxTraegerB is still ticked from the first calculation, so the options pair the
        ' carrier jaws with the adapter jaws.
        Berechne("50", "84", form.CheckBoxAdapterB)

        Assert.Equal("2", form.Label11.Text)
        Assert.Equal("Mobilbacke: Adapterbacke Stufe 1", form.LblMobil1.Text)
        Assert.Equal(60.0!, CSng(form.LblSWEinstellung.Text))
    End Sub

    <Fact>
    Public Sub OhneBacken_FragtUndRechnetMitStandardbacken()
        ' Armed before Berechne, which ticks no box here, so the click waits in Dialog1.
        BeantworteDialog1(DialogResult.Cancel)
        Berechne("50", "30")

        ' Cancel shows nothing, not even the Label8 message, and leaves the sizes as typed.
        Assert.False(form.Panel1.Visible)
        Assert.False(form.Label8.Visible)
        Assert.Equal("50", form.TextBox1.Text)

        BeantworteDialog1(DialogResult.OK)
        ' OK calculates on step jaws though no box is ticked, yet yields one option where ticking
        ' step jaws gave two.
        form.Resultbutton.PerformClick()

        Assert.True(form.Panel1.Visible)
        Assert.Equal("1", form.Label11.Text)
        Assert.Equal("Mobilbacke: Stufenbacke Stufe 1", form.LblMobil1.Text)
        Assert.Equal("Mobilbacke: Stufenbacke Stufe 1", form.LblMobil2.Text)
    End Sub

    <Fact>
    Public Sub Eingabe_BuchstabeFaelltWegUndLeereGroesseHatKeineSpannmoeglichkeit()
        form.TextBox1.Text = "5"
        ' The box ends as "5": the letter does not stay in the text.
        form.TextBox1.Text = "5a"
        Assert.Equal("5", form.TextBox1.Text)

        ' An empty second size gives no option at all: Label8 shows the message while the result
        ' panel stays hidden.
        Berechne("50", "", form.CheckBoxStufenB)

        Assert.False(form.Panel1.Visible)
        Assert.True(form.Label8.Visible)
        Assert.Equal("Keine Spannmöglichkeit !!!", form.Label8.Text)
    End Sub

    <Fact>
    Public Sub Blaettern_DurchDieEinspannmoeglichkeiten()
        Berechne("50", "30", form.CheckBoxStufenB)

        form.ButtonNext.PerformClick()
        Assert.Equal("2", form.Label9.Text)
        Assert.Equal("2. Werkstück: 30mm", form.Label6.Text)
        Assert.Equal("Mobilbacke: Stufenbacke Stufe 2", form.LblMobil2.Text)

        form.ButtonNext.PerformClick()
        Assert.Equal("2", form.Label9.Text)

        form.ButtonPrevious.PerformClick()
        Assert.Equal("1", form.Label9.Text)
        Assert.Equal("1. Werkstück: 50mm", form.Label6.Text)

        ' Previous on the first option leaves the results and shows the input groups again.
        form.ButtonPrevious.PerformClick()
        Assert.False(form.Panel1.Visible)
        Assert.True(form.GroupBox1.Visible)
    End Sub

    <Fact>
    Public Sub Neu_StelltDenErstenZustandHer()
        form.CheckBoxRund1.Checked = True
        Berechne("50", "45", form.CheckBoxTraegerB)

        ' Undoes the earlier changes: sizes, round box, the clamping mode it had forced to Gripp,
        ' and the jaw boxes.
        form.NeueBerechnungToolStripMenuItem.PerformClick()

        Assert.Equal("", form.TextBox1.Text)
        Assert.Equal("", form.TextBox2.Text)
        Assert.False(form.Panel1.Visible)
        Assert.False(form.CheckBoxRund1.Checked)
        Assert.True(form.RBKonvSpg1.Checked)
        Assert.True(form.RBKonvSpg2.Checked)
        Assert.False(form.CheckBoxTraegerB.Checked Or form.CheckBoxStufenB.Checked Or form.CheckBoxAdapterB.Checked)
    End Sub

    <Fact>
    Public Sub Drucken_LegtEineSeiteBeimDruckerAb()
        ' Expects the default printer to save each job as a PDF file in the user's home folder
        ' PDF.
        Dim ordner As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Files already there are counted so that older PDFs cannot pass the test.
        Dim vorher As Integer = If(Directory.Exists(ordner), Directory.GetFiles(ordner, "*.pdf").Length, 0)
        Berechne("50", "30", form.CheckBoxStufenB)

        form.DruckenToolStripMenuItem.PerformClick()

        Dim bis As Date = Date.Now.AddSeconds(20)
        ' The file can appear after the click returns, hence polling every 200 ms for up to 20
        ' seconds.
        Do While Date.Now < bis And Not (Directory.Exists(ordner) AndAlso Directory.GetFiles(ordner, "*.pdf").Length > vorher)
            Threading.Thread.Sleep(200)
        Loop
        Assert.True(Directory.GetFiles(ordner, "*.pdf").Length > vorher)
    End Sub

    <Fact>
    Public Sub Beenden_SchliesstDasFenster()
        ' Beenden must close the form for good: a form shown with Show is disposed when it closes.
        form.BeendenToolStripMenuItem.PerformClick()

        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub HilfeAnzeigen_OeffnetDenHilfedialog()
        ' The click returns with the dialog still open, so it is found afterwards among the open
        ' forms.
        form.HilfeAnzeigenToolStripMenuItem.PerformClick()

        Dim hilfe = OffenesFenster(Of Hilfedialog)()
        Assert.NotNull(hilfe)
        hilfe.Schliessen_Button.PerformClick()
        Assert.Null(OffenesFenster(Of Hilfedialog)())
    End Sub

    <Fact>
    Public Sub Info_OeffnetDialog2()
        form.InfoToolStripMenuItem.PerformClick()

        Dim info = OffenesFenster(Of Dialog2)()
        Assert.NotNull(info)
        ' Only the prefix is fixed, as the number comes from the assembly version.
        Assert.StartsWith("Version ", info.LabelVersion.Text)
        info.OK_Button.PerformClick()
        Assert.Null(OffenesFenster(Of Dialog2)())
    End Sub

    <Fact>
    Public Sub Homepage_FehlerBeimOeffnenBleibenOhneFolgen()
        ' Any exception escaping the click fails the test; whether the page opens is not checked.
        Assert.Null(Record.Exception(Sub() form.IxrirexHomepageToolStripMenuItem.PerformClick()))
        Assert.True(form.Visible)
    End Sub
End Class
