''' <summary>
''' The rules that the calculation and the input view rest on.
''' </summary>
Partial Public Class HauptformTests

    <Fact>
    Public Sub Einstellwert_BeideRichtungenUndBereichsenden()
        ' Step jaws A (0-89) on station 1, B (40-129) on station 2.
        Assert.Equal(20.0!, form.Einstellwert(50, 0, 89, 30, 0, 89))
        Assert.Equal(-20.0!, form.Einstellwert(30, 0, 89, 50, 0, 89))
        ' Sizes count from the start of their own range: (89 - 0) - (40 - 40) = 89 and (0 - 0) -
        ' (129 - 40) = -89.
        Assert.Equal(89.0!, form.Einstellwert(89, 0, 89, 40, 40, 129))
        Assert.Equal(-89.0!, form.Einstellwert(0, 0, 89, 129, 40, 129))
        ' A size outside either range, even by half a millimetre or on the low side, gives -1
        ' instead of a difference.
        Assert.Equal(-1.0!, form.Einstellwert(89.5!, 0, 89, 50, 40, 129))
        Assert.Equal(-1.0!, form.Einstellwert(-1, 0, 89, 50, 40, 129))
        Assert.Equal(-1.0!, form.Einstellwert(50, 0, 89, 39.5!, 40, 129))
        Assert.Equal(-1.0!, form.Einstellwert(50, 0, 89, 130, 40, 129))
    End Sub

    <Fact>
    Public Sub SWausDurchm_NurWoDasWerkstueckNichtZwischenDieEinsaetzeFaellt()
        ' The expected values equal √(d² − a²): 100 and 96 give √784 = 28; 100 and 40 give √8400 ≈
        ' 91.65.
        Assert.Equal(28.0!, form.SWausDurchm(100, 96))
        Assert.Equal(91.65!, form.SWausDurchm(100, 40), 2)
        ' A diameter no larger than the spacing gives 0, as with 68 against 68 or 50 against 68.
        Assert.Equal(0.0!, form.SWausDurchm(68, 68))
        Assert.Equal(0.0!, form.SWausDurchm(50, 68))
    End Sub

    <Fact>
    Public Sub Backentexte_TraegerbackenPositionen()
        ' One letter can give different carrier positions for the moving and the fixed jaw, as F
        ' gives 3 and 1.
        Assert.Equal("Trägerbacke Pos. 3", form.MobilBacke("F"c))
        Assert.Equal("Trägerbacke Pos. 1", form.FixBacke("F"c))
        Assert.Equal("Trägerbacke Pos. 2", form.MobilBacke("H"c))
        Assert.Equal("Trägerbacke Pos. 2", form.FixBacke("G"c))
    End Sub

    <Fact>
    Public Sub Adapterbacken_StehenFuerDieStufenbacken()
        ' Row B of the adapter jaws starts 12 mm lower (28): 50 on A less 30 on B gives 48.
        Berechne("50", "30", form.CheckBoxAdapterB)
        form.ButtonNext.PerformClick()

        Assert.Equal("4", form.Label11.Text)
        Assert.Equal("Mobilbacke: Adapterbacke Stufe 1", form.LblMobil1.Text)
        Assert.Equal("Fixbacke: Adapterbacke Stufe 2", form.LblFix2.Text)
        Assert.Equal(48.0!, CSng(form.LblSWEinstellung.Text))

        form.CheckBoxStufenB.Checked = True
        ' Recalculating with step jaws ticked as well puts the step jaw on LblMobil1 where the
        ' adapter jaw stood.
        form.Resultbutton.PerformClick()

        Assert.Equal("Mobilbacke: Stufenbacke Stufe 1", form.LblMobil1.Text)
    End Sub

    <Fact>
    Public Sub RundeWerkstuecke_ErzwingenGrippUndSperrenBacken()
        form.CheckBoxStufenB.Checked = True
        form.CheckBoxRund1.Checked = True
        Assert.True(form.RBGripp1.Checked)
        Assert.False(form.RBKonvSpg1.Enabled)
        Assert.True(form.CheckBoxStufenB.Enabled)

        ' With one round part the step jaws stay usable; both round untick and disable them and
        ' disable the adapter jaws.
        form.CheckBoxRund2.Checked = True
        Assert.False(form.CheckBoxStufenB.Checked Or form.CheckBoxStufenB.Enabled)
        Assert.False(form.CheckBoxAdapterB.Enabled)

        form.CheckBoxRund1.Checked = False
        Assert.True(form.RBKonvSpg1.Enabled)
        Assert.True(form.CheckBoxStufenB.Enabled And form.CheckBoxAdapterB.Enabled)
    End Sub

    <Fact>
    Public Sub JedeEingabeaenderung_LoeschtDieErgebnisse()
        Berechne("50", "30", form.CheckBoxStufenB)
        Assert.True(form.Panel1.Visible)

        ' Any clamping change after a result hides the panel, the Next button and Label8.
        form.RBGripp2.Checked = True

        Assert.False(form.Panel1.Visible)
        Assert.False(form.ButtonNext.Visible)
        Assert.False(form.Label8.Visible)
    End Sub
End Class
