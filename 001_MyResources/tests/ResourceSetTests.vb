''' <summary>
''' Checks the generated resource classes both by reflection and by direct access. The theory loads
''' each listed class by name and requires at least one read-only String label, all with non-empty
''' text. The facts pin exact texts and show that a Culture set on one class leaves the others
''' alone. Because Culture is shared state, that test restores it in a Finally block.
''' </summary>
Public Class ResourceSetTests

    <Theory>
    <InlineData("ChampsExport")>
    <InlineData("Libelle_DecoderFichier_TG_SEPA_SDD")>
    <InlineData("ChampsDispo")>
    <InlineData("Libelle_ImportSiecle")>
    <InlineData("Message_ImportSiecle")>
    <InlineData("Libelle_VelreliaMdpSecret")>
    <InlineData("Libelle_RecapInstall")>
    <InlineData("Libelle_RemoteManager")>
    <InlineData("Message_RemoteManager")>
    <InlineData("Libelle_DRC")>
    <InlineData("Message_DRC")>
    <InlineData("EtatMailable")>
    <InlineData("Libelle_DecoderFichier_CreancesGFC")>
    <InlineData("Libelle_DecoderFichier_EnteteCreancesGFC")>
    <InlineData("Libelle_DecoderFichier_PRONOTE")>
    <InlineData("Libelle_DecoderFichier_ROLMRE")>
    <InlineData("Libelle_DecoderFichier_TG_BDF")>
    <InlineData("Libelle_DecoderFichier_TG_GFC")>
    <InlineData("Libelle_DecoderFichier_TG_SEPA")>
    Public Sub EveryLabelOfTheClassHasText(className As String)
        ' Passing True makes a misspelled class name throw, so that case fails instead of passing
        ' unchecked.
        Dim labelClass = GetType(My.Resources.ChampsExport).Assembly.GetType("My.Resources." & className, True)
        Dim labels = labelClass.GetProperties(BindingFlags.NonPublic Or BindingFlags.Static).Where(Function(p) p.PropertyType Is GetType(String) AndAlso Not p.CanWrite).ToList()

        ' Without this, a class whose labels all failed the filter would pass with nothing
        ' checked.
        Assert.NotEmpty(labels)
        For Each label In labels
            Assert.False(String.IsNullOrEmpty(CStr(label.GetValue(Nothing))), className & "." & label.Name)
        Next
    End Sub

    <Fact>
    Public Sub GivenTextsComeBackExactly()
        Assert.Equal("Crédit", My.Resources.ChampsExport.Journal_Mnt_Credit)
        Assert.Equal("Date Heure Action", My.Resources.ChampsExport.Journal_Date_Heure_Action)
        ' Doubled quotes stand for one, so the expected text is PmtInf.ChrgBr = "SLEV".
        Assert.Equal("PmtInf.ChrgBr = ""SLEV""", My.Resources.Libelle_DecoderFichier_TG_SEPA_SDD.TG_SEPA_SDD_ChrgBr)
        Assert.Equal("PmtNf.PmtInfId", My.Resources.Libelle_DecoderFichier_TG_SEPA_SDD.TG_SEPA_SDD_PmtInfId_INUTILE)
    End Sub

    <Fact>
    Public Sub PinnedCultureFallsBackToNeutralTextForItsClassAlone()
        Try
            My.Resources.ChampsExport.Culture = New CultureInfo("de-DE")

            ' With German pinned, the label is still expected to resolve to the neutral text.
            Assert.Equal("Crédit", My.Resources.ChampsExport.Journal_Mnt_Credit)
            ' Culture is held per class, so the other class still has none.
            Assert.Null(My.Resources.Libelle_DecoderFichier_TG_SEPA_SDD.Culture)
            Assert.Equal("PmtInf.ChrgBr = ""SLEV""", My.Resources.Libelle_DecoderFichier_TG_SEPA_SDD.TG_SEPA_SDD_ChrgBr)
        Finally
            My.Resources.ChampsExport.Culture = Nothing
        End Try
    End Sub

End Class
