''' <summary>
''' Checks the PDF_Filler library with xUnit: its name and version match its own assembly,
''' field-name getters return exact form strings, and some row names come from joining a prefix,
''' start value and suffix. Reflection then calls every public static getter on every nested form
''' type and requires a non-empty value.
''' </summary>
Public Class PDF_FillerTests

    <Fact>
    Public Sub NameAndVersionAreThoseOfTheLibraryAssembly()
        Dim library = GetType(PDF_Filler.PDF_Filler).Assembly.GetName()
        Assert.Equal("PDFFiller", PDF_Filler.PDF_Filler.Name())
        ' The expected version is read from the assembly, so changing the assembly version needs
        ' no test change.
        Assert.Equal(library.Version.ToString(), PDF_Filler.PDF_Filler.Version())
    End Sub

    <Fact>
    Public Sub FieldNamesKeepEveryCharacterOfTheForm()
        ' Non-ASCII characters are built from code points, so these checks hold whatever encoding
        ' the source file uses.
        Assert.Equal(ChrW(&H20AC), PDF_Filler.PDF_Filler.MV.get_antragssumme_formfield())
        Assert.Equal("Besch" & ChrW(&HE4) & "ftigungsdienststelleRow1", PDF_Filler.PDF_Filler.MV.get_Dienststelle_formfield())
        Assert.Equal("Stra" & ChrW(&HDF) & "e, Haus-Nr. (privat)", PDF_Filler.PDF_Filler.Bund.get_strasse_hausnr_bhberechtigter_formfield())
        Assert.Equal("Pr" & ChrW(&HFC) & "fziffer", PDF_Filler.PDF_Filler.Nürnberger.get_pruefziffer_formfield())
        Assert.Equal("N" & ChrW(&HFC) & "rnberger", GetType(PDF_Filler.PDF_Filler.Nürnberger).Name)
        ' The expected name keeps its trailing space.
        Assert.Equal("Gesamtbetrag ", PDF_Filler.PDF_Filler.KVSA.get_gesamtaufwendungen_formfield())
    End Sub

    <Fact>
    Public Sub RowNamesJoinPrefixStartValueAndSuffix()
        Dim thr = PDF_Filler.PDF_Filler.THR.get_geburtsdatum_bhberechtigter_prefix_formfield() &
            PDF_Filler.PDF_Filler.THR.get_geburtsdatum_bhberechtigter_startwert_formfield() &
            PDF_Filler.PDF_Filler.THR.get_geburtsdatum_bhberechtigter_suffix_formfield()
        Assert.Equal("TEXTFIELD.p0.x47.y36", thr)
        ' VB's & turns the integer 1 into "1", giving "Beleg 1".
        Assert.Equal("Beleg 1", PDF_Filler.PDF_Filler.Bund.get_belegnr_formfield() & 1)
        Dim brb = PDF_Filler.PDF_Filler.BRB.get_prefix_formfield()
        Assert.Equal("a194", brb & PDF_Filler.PDF_Filler.BRB.get_antragsteller_belegstart_formfield())
        ' The total field follows the last receipt group, 50 after its start.
        Assert.Equal(PDF_Filler.PDF_Filler.BRB.get_gesamtsumme_formfield(),
                     brb & (PDF_Filler.PDF_Filler.BRB.get_kinder_belegstart_formfield() + 50))
        ' LSA's receipt rows past 13 sit below row 14 of the column's own prefix.
        Assert.Equal(PDF_Filler.PDF_Filler.LSA.get_b_e_k_formfield() & "14.", PDF_Filler.PDF_Filler.LSA.get_b_e_k__14formfield())
    End Sub

    <Fact>
    Public Sub EveryGetterOfEveryFormReturnsAValue()
        Dim forms = GetType(PDF_Filler.PDF_Filler).GetNestedTypes()
        ' Adding or removing a nested form type changes this count and fails the test.
        Assert.Equal(42, forms.Length)
        For Each form In forms
            For Each getter In form.GetMethods(BindingFlags.Public Or BindingFlags.Static Or BindingFlags.DeclaredOnly)
                ' Invoking with no arguments needs every getter to be parameterless; one with
                ' parameters would throw here.
                Dim value = getter.Invoke(Nothing, Nothing)
                ' ToString lets numeric getters pass too, as long as the text is non-empty.
                Assert.False(value Is Nothing OrElse value.ToString() = "", form.Name & "." & getter.Name & " returns no value")
            Next
        Next
    End Sub

End Class
