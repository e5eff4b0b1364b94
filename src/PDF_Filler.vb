''' <summary>
''' Holds the field names of each supported form and keeps no state. Every member is Shared and only
''' returns a fixed literal or assembly metadata, so calls have no side effects and may run in any
''' order. The class sits in a namespace of the same name, so code outside reaches a form class
''' through both names, for example PDF_Filler.PDF_Filler.LSA.
''' </summary>
Public Class PDF_Filler

    ''' <summary>
    ''' GetExecutingAssembly is the assembly that contains this class, not the program that started
    ''' the process. If this file is built into a separate library, the version reported is the
    ''' library's own. Version.ToString joins the parts with dots, typically four for an assembly
    ''' version, as in 1.2.3.4.
    ''' </summary>
    Public Shared Function Version() As String
        ' Like every getter in this file, the function returns its value by assigning to its own
        ' name. If the function is renamed, this assignment target must be renamed with it, or the
        ' assignment no longer sets the return value.
        Version = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString
    End Function

    ''' <summary>
    ''' Shared and parameterless like Version, so it is called on the class without an instance.
    ''' AssemblyName.Name carries only the simple name, without the version, culture or public key
    ''' token that the full display name would add.
    ''' </summary>
    Public Shared Function Name() As String
        ' This reads the same assembly as Version, so it gives the simple name of the assembly
        ' that holds this class.
        Name = System.Reflection.Assembly.GetExecutingAssembly().GetName().Name
    End Function

    ''' <summary>
    ''' Field names for one form. Every literal must match the PDF field name character for
    ''' character, including case, inner and trailing spaces, dots, underscores and umlauts. A name
    ''' that differs in a single character names a different field.
    ''' </summary>
    Public Class LSA
        ''' <summary>
        ''' Most LSA getters return a decimal string such as "10". It is a name compared as text, so
        ''' "010" or "10 " would be a different field even though they read as the same number.
        ''' </summary>
        Public Shared Function get_anzahl_belege_formfield() As String
            ' The same literal comes back on every call, since nothing in the class caches or
            ' alters it. Editing this literal is the only way to point the receipt count at
            ' another field.
            get_anzahl_belege_formfield = "10"
        End Function

        ''' <summary>
        ''' The total name is stored twice, here and in get_gesamtsumme_formfield. A rename of the
        ''' total field has to be made in both functions, or the two getters stop agreeing.
        ''' </summary>
        Public Shared Function get_gesamtaufwendungen_formfield() As String
            ' Returns the same name as get_gesamtsumme_formfield, so both getters address one
            ' field.
            get_gesamtaufwendungen_formfield = "159"
        End Function

        ''' <summary>
        ''' Applicant name, birth date and personnel number are the strings "15", "16" and "17".
        ''' Each is its own literal and none is computed from another, so renumbering one leaves the
        ''' others as they are.
        ''' </summary>
        Public Shared Function get_name_antragsteller_formfield() As String
            get_name_antragsteller_formfield = "15"
        End Function

        ''' <summary>
        ''' A complete name with no trailing dot, so a caller writes to it directly and appends
        ''' nothing, unlike the dotted row prefixes further down.
        ''' </summary>
        Public Shared Function get_Geburtsdatum_antragsteller_formfield() As String
            get_Geburtsdatum_antragsteller_formfield = "16"
        End Function

        ''' <summary>
        ''' Kept as a String like its neighbours, unlike the three Integer child getters below.
        ''' Callers can use it where text is expected without any conversion.
        ''' </summary>
        Public Shared Function get_Personalnummer_formfield() As String
            get_Personalnummer_formfield = "17"
        End Function

        ''' <summary>
        ''' The spouse name and birth date are "20" and "21". Like the applicant fields they are
        ''' whole names, not prefixes, and they stay fixed whatever the other getters return.
        ''' </summary>
        Public Shared Function get_name_ehegatte_formfield() As String
            get_name_ehegatte_formfield = "20"
        End Function

        Public Shared Function get_geburtsdatum_ehegatte_formfield() As String
            get_geburtsdatum_ehegatte_formfield = "21"
        End Function

        ''' <summary>
        ''' "22" follows the spouse numbers but belongs to its own getter. Changing it does not move
        ''' the spouse fields, and changing them does not move this one.
        ''' </summary>
        Public Shared Function get_bescheid_an_wohnanschrift_formfield() As String
            get_bescheid_an_wohnanschrift_formfield = "22"
        End Function

        ''' <summary>
        ''' Returns Integer, while most getters around it return String. Changing the type changes
        ''' what every call site receives.
        ''' </summary>
        Public Shared Function get_name_kind_formfield() As Integer
            ' VB's & operator turns 33 into the text "33", so concatenation yields the same name a
            ' String "33" would. Arithmetic, by contrast, works on it directly.
            get_name_kind_formfield = 33
        End Function

        Public Shared Function get_geburtsdatum_kind_formfield() As Integer
            ' 34 sits between the child name (33) and the Kindergeld getter (35). All three are
            ' Integer, so callers that handle one of them can handle the others the same way.
            get_geburtsdatum_kind_formfield = 34
        End Function

        Public Shared Function get_kindergeldbezogener_anteil_vorhanden_formfield() As Integer
            ' Returns 35 as an Integer. Arithmetic on it works directly, unlike on the String
            ' names around it, which need a conversion first.
            get_kindergeldbezogener_anteil_vorhanden_formfield = 35
        End Function

        ''' <summary>
        ''' f3 and f3_1 return "49" and "61". Neither contains a dot, so "61" is not a child of
        ''' "49"; they are unrelated fields that only share part of a getter name.
        ''' </summary>
        Public Shared Function get_f3_formfield() As String
            get_f3_formfield = "49"
        End Function

        Public Shared Function get_f3_1_formfield() As String
            get_f3_1_formfield = "61"
        End Function

        ''' <summary>
        ''' Returns the field name "107". The getter after it returns a state value, "n", not
        ''' another field name, so the two results must not be swapped when writing.
        ''' </summary>
        Public Shared Function get_f5_formfield() As String
            get_f5_formfield = "107"
        End Function

        Public Shared Function get_f5_ja_antwort_formfield() As String
            ' A single lower-case letter used as a state value, not as a field name. PDF check box
            ' states are names compared exactly, so "n" and "N" are different states.
            get_f5_ja_antwort_formfield = "n"
        End Function

        ''' <summary>
        ''' The numbered question getters f6 to f10 each hold one literal: "113", "125", "131",
        ''' "133" and "139". None is computed from another.
        ''' </summary>
        Public Shared Function get_f6_formfield() As String
            get_f6_formfield = "113"
        End Function

        ''' <summary>
        ''' "125" is text. Leading or trailing spaces, or a leading zero, would change the name and
        ''' address another field or none.
        ''' </summary>
        Public Shared Function get_f7_formfield() As String
            get_f7_formfield = "125"
        End Function

        ''' <summary>
        ''' Returns "131", two below get_f9_formfield's "133". The gap carries no rule, so each
        ''' value is kept exactly as given.
        ''' </summary>
        Public Shared Function get_f8_formfield() As String
            get_f8_formfield = "131"
        End Function

        Public Shared Function get_f9_formfield() As String
            get_f9_formfield = "133"
        End Function

        ''' <summary>
        ''' "139" has no dot, so appending anything to it would build a new name at the same level,
        ''' not a child of this one.
        ''' </summary>
        Public Shared Function get_f10_formfield() As String
            get_f10_formfield = "139"
        End Function

        ''' <summary>
        ''' "143" is a complete name; nothing is appended to it before it is used.
        ''' </summary>
        Public Shared Function get_gehaltskonto_formfield() As String
            get_gehaltskonto_formfield = "143"
        End Function

        ''' <summary>
        ''' "147" is a plain digit string like the other LSA names and must match the PDF exactly.
        ''' </summary>
        Public Shared Function get_antragsdatum_formfield() As String
            get_antragsdatum_formfield = "147"
        End Function

        Public Shared Function get_laufende_nr_formfield() As String
            ' This name ends with a dot. Read as a fully qualified PDF field name, each dot
            ' separates a parent from its child, so this is the parent "154.0.0" and anything
            ' appended names a child below it. Appending 3 gives 154.0.0.3.
            get_laufende_nr_formfield = "154.0.0."
        End Function

        Public Shared Function get_laufende_nr14_formfield() As String
            ' This equals get_laufende_nr_formfield followed by "14.". A child appended here
            ' therefore sits one level deeper than the children of that prefix.
            get_laufende_nr14_formfield = "154.0.0.14."
        End Function

        ''' <summary>
        ''' Same shape as get_laufende_nr_formfield: three levels and a trailing dot. Appending 3
        ''' gives 155.0.0.3.
        ''' </summary>
        Public Shared Function get_b_e_k_formfield() As String
            get_b_e_k_formfield = "155.0.0."
        End Function

        ''' <summary>
        ''' This is get_b_e_k_formfield plus "14.", one level deeper. Appending 2 gives
        ''' 155.0.0.14.2, a child of 155.0.0.14.
        ''' </summary>
        Public Shared Function get_b_e_k__14formfield() As String
            get_b_e_k__14formfield = "155.0.0.14."
        End Function

        ''' <summary>
        ''' Parent "156.0.0" with a trailing dot. Appending 1 gives 156.0.0.1.
        ''' </summary>
        Public Shared Function get_rechnungsdatum_formfield() As String
            get_rechnungsdatum_formfield = "156.0.0."
        End Function

        ''' <summary>
        ''' The three row prefixes 154, 155 and 156 each come in two forms, with and without the
        ''' extra "14." level. Appending 5 here gives 156.0.0.14.5. The pairs must be kept in step
        ''' when the form changes.
        ''' </summary>
        Public Shared Function get_rechnungsdatum_14_formfield() As String
            get_rechnungsdatum_14_formfield = "156.0.0.14."
        End Function

        ''' <summary>
        ''' "S" has no dot, so appending 3 gives "S3", a longer name at the same level, not a child
        ''' of "S".
        ''' </summary>
        Public Shared Function get_rechnungsbetrag_formfield() As String
            get_rechnungsbetrag_formfield = "S"
        End Function

        Public Shared Function get_gesamtsumme_formfield() As String
            ' A whole name with no trailing dot; callers write the total to it directly rather
            ' than building on it.
            get_gesamtsumme_formfield = "159"
        End Function

        Public Shared Function get_exportwertja_checkbox() As String
            ' A check box state, not a field name. The value written must equal the on-state the
            ' form defines, including case, so "Ja" does not match "ja".
            get_exportwertja_checkbox = "Ja"
        End Function

    End Class

    ''' <summary>
    ''' The short form shares only the "159" total field name with LSA. Every other field here has
    ''' its own label-style name.
    ''' </summary>
    Public Class Kurzantrag_LSA
        ''' <summary>
        ''' Contains spaces inside the name, and they must not be trimmed. The same text "Anzahl der
        ''' Belege" appears in NW, Essen and Hessen_K, each as its own copy.
        ''' </summary>
        Public Shared Function get_anzahl_belege_formfield() As String
            get_anzahl_belege_formfield = "Anzahl der Belege"
        End Function

        ''' <summary>
        ''' A digit string among label-style names. It stays a String so that it is written as text
        ''' like every other name here.
        ''' </summary>
        Public Shared Function get_gesamtaufwendungen_formfield() As String
            get_gesamtaufwendungen_formfield = "159"
        End Function

        ''' <summary>
        ''' The comma and the slash are ordinary characters in a field name; only a dot would split
        ''' it into levels.
        ''' </summary>
        Public Shared Function get_name_antragsteller_formfield() As String
            get_name_antragsteller_formfield = "Name, Vorname der/des Beihilfeberechtigten"
        End Function

        ''' <summary>
        ''' get_f1_geburtsdatum_ehegate_formfield returns this text plus "_2". A change to this
        ''' literal has to be copied into that one as well, or the pair drifts apart.
        ''' </summary>
        Public Shared Function get_Geburtsdatum_antragsteller_formfield() As String
            get_Geburtsdatum_antragsteller_formfield = "geboren am"
        End Function

        ''' <summary>
        ''' The hyphen is part of the name. KVMV returns the same "Personal-Nr" from its own getter,
        ''' and the two copies are independent.
        ''' </summary>
        Public Shared Function get_Personalnummer_formfield() As String
            get_Personalnummer_formfield = "Personal-Nr"
        End Function

        ''' <summary>
        ''' Here "nein" is a field name. BY and Berlin use the same word as a check box state, so
        ''' whether "nein" is a name or a state depends on the getter that returns it, not on the
        ''' text.
        ''' </summary>
        Public Shared Function get_f1_nein_formfield() As String
            get_f1_nein_formfield = "nein"
        End Function

        ''' <summary>
        ''' The comma, the space and "ü" are all part of the name. The source file's encoding must
        ''' keep "ü" intact.
        ''' </summary>
        Public Shared Function get_f1_ja_formfield() As String
            get_f1_ja_formfield = "ja, für"
        End Function

        ''' <summary>
        ''' The text "Name, Vorname" is the applicant name field in Bund and Bundeswehr; here it is
        ''' returned by the f1 spouse getter. Each class's copy is independent.
        ''' </summary>
        Public Shared Function get_f1_name_ehegatte_formfield() As String
            get_f1_name_ehegatte_formfield = "Name, Vorname"
        End Function

        Public Shared Function get_f1_geburtsdatum_ehegate_formfield() As String
            ' The "_2" suffix is what separates this field from
            ' get_Geburtsdatum_antragsteller_formfield. Without it, the applicant's date field
            ' would be addressed instead.
            get_f1_geburtsdatum_ehegate_formfield = "geboren am_2"
        End Function

        ''' <summary>
        ''' "nein_4" and "nein_5" are separate fields from "nein". The suffix is part of the name,
        ''' not a level, because it follows an underscore rather than a dot.
        ''' </summary>
        Public Shared Function get_f2_formfield() As String
            get_f2_formfield = "nein_4"
        End Function

        Public Shared Function get_f3_formfield() As String
            get_f3_formfield = "nein_5"
        End Function

        ''' <summary>
        ''' "Datum" alone is also returned by SL, NDS and several other classes. The same text
        ''' addresses whichever field carries that name in the PDF being filled.
        ''' </summary>
        Public Shared Function get_antragsdatum_formfield() As String
            get_antragsdatum_formfield = "Datum"
        End Function

        ''' <summary>
        ''' Ends with a dot, so "Nr." is a parent name. Appending 1 gives Nr.1, a child of "Nr".
        ''' </summary>
        Public Shared Function get_laufende_nr_formfield() As String
            get_laufende_nr_formfield = "Nr."
        End Function

        Public Shared Function get_b_e_k_formfield() As String
            ' The trailing dot makes this a parent name, and anything appended names a child below
            ' "16".
            get_b_e_k_formfield = "16."
        End Function

        Public Shared Function get_rechnungsdatum_formfield() As String
            ' Ends with a dot like get_b_e_k_formfield, so appended parts are child levels of
            ' "Datum der Rechnung".
            get_rechnungsdatum_formfield = "Datum der Rechnung."
        End Function

        Public Shared Function get_rechnungsbetrag_formfield() As String
            ' Ends with an underscore rather than a dot, so anything appended extends this same
            ' name instead of adding a level.
            get_rechnungsbetrag_formfield = "Rechnungsbetrag_"
        End Function

        Public Shared Function get_gesamtsumme_formfield() As String
            ' This equals get_rechnungsbetrag_formfield followed by "9". If rows are numbered by
            ' appending to that prefix, row 9 produces this exact name.
            get_gesamtsumme_formfield = "Rechnungsbetrag_9"
        End Function

        Public Shared Function get_exportwert_checkbox() As String
            ' The state written to this form's check boxes. Case matters.
            get_exportwert_checkbox = "On"
        End Function

    End Class

    ''' <summary>
    ''' Seven fixed label names for one form. None is a prefix or counter, but two of them end in a
    ''' space that belongs to the name.
    ''' </summary>
    Public Class KVSA
        ''' <summary>
        ''' The text "Beihilfenummer" is also returned by NW and, under a personnel-number getter,
        ''' by Essen. Each copy is held separately.
        ''' </summary>
        Public Shared Function get_Beihilfenummer_formfield() As String
            get_Beihilfenummer_formfield = "Beihilfenummer"
        End Function

        ''' <summary>
        ''' "Antragsteller" with no trailing underscore. MV's "Antragsteller_" is a different name
        ''' and cannot stand in for this one.
        ''' </summary>
        Public Shared Function get_name_antragsteller_formfield() As String
            get_name_antragsteller_formfield = "Antragsteller"
        End Function

        ''' <summary>
        ''' The plain word "Geburtsdatum" serves as the birth date name in many classes here; each
        ''' holds its own copy, so a change here affects only this form.
        ''' </summary>
        Public Shared Function get_Geburtsdatum_formfield() As String
            get_Geburtsdatum_formfield = "Geburtsdatum"
        End Function

        Public Shared Function get_gesamtaufwendungen_formfield() As String
            ' The trailing space is part of the field name.
            get_gesamtaufwendungen_formfield = "Gesamtbetrag "
        End Function

        Public Shared Function get_anzahl_belege_formfield() As String
            ' The trailing space is part of the field name, as in
            ' get_gesamtaufwendungen_formfield.
            get_anzahl_belege_formfield = "Anzahl "
        End Function

        ''' <summary>
        ''' One space between the two words. The name is used exactly as written.
        ''' </summary>
        Public Shared Function get_kurzantrag_formfield() As String
            get_kurzantrag_formfield = "Kurzantrag Beihilfe"
        End Function

        ''' <summary>
        ''' The comma is part of the name. "Ort Datum" without it, as returned by MV, is another
        ''' name.
        ''' </summary>
        Public Shared Function get_ort_antragsdatum_formfield() As String
            get_ort_antragsdatum_formfield = "Ort, Datum"
        End Function

    End Class

    ''' <summary>
    ''' Field names here are dotted paths such as TEXTFIELD.p0.x48.y28. Read as PDF qualified names,
    ''' each dot-separated part is one level of the field tree.
    ''' </summary>
    Public Class THR
        ''' <summary>
        ''' Four dot-separated parts. Read as a qualified name, TEXTFIELD is the top parent and y28
        ''' the last child. Only the last part differs from get_nachname_bhberechtigter_formfield.
        ''' </summary>
        Public Shared Function get_vorname_bhberechtigter_formfield() As String
            get_vorname_bhberechtigter_formfield = "TEXTFIELD.p0.x48.y28"
        End Function

        ''' <summary>
        ''' A complete name; nothing is appended to it, unlike the prefix getters that follow.
        ''' </summary>
        Public Shared Function get_nachname_bhberechtigter_formfield() As String
            get_nachname_bhberechtigter_formfield = "TEXTFIELD.p0.x48.y20"
        End Function

        Public Shared Function get_geburtsdatum_bhberechtigter_prefix_formfield() As String
            ' The prefix ends just before a number, and the matching suffix begins with the dot
            ' after it, so neither may gain or lose a dot. Joined as prefix, start value and
            ' suffix, 47 gives TEXTFIELD.p0.x47.y36.
            get_geburtsdatum_bhberechtigter_prefix_formfield = "TEXTFIELD.p0.x"
        End Function

        ''' <summary>
        ''' Only ".y36" follows the number. If a caller counts up from 47, the next name is
        ''' TEXTFIELD.p0.x48.y36, and the y part stays fixed.
        ''' </summary>
        Public Shared Function get_geburtsdatum_bhberechtigter_suffix_formfield() As String
            get_geburtsdatum_bhberechtigter_suffix_formfield = ".y36"
        End Function

        ''' <summary>
        ''' Returns Integer so that it can be counted up from. Its String partners are the prefix
        ''' and suffix above.
        ''' </summary>
        Public Shared Function get_geburtsdatum_bhberechtigter_startwert_formfield() As Integer
            ' Only the first number is fixed here. How far it is counted up is decided by the
            ' caller.
            get_geburtsdatum_bhberechtigter_startwert_formfield = 47
        End Function

        ''' <summary>
        ''' Same prefix string as the birth date prefix, but with its own suffix ".y20". No start
        ''' value is given here, so the number between prefix and suffix has to come from outside
        ''' this class.
        ''' </summary>
        Public Shared Function get_Personalnummer_prefix_formfield() As String
            ' Kept as a separate literal from the birth date prefix, so either one can change
            ' without touching the other.
            get_Personalnummer_prefix_formfield = "TEXTFIELD.p0.x"
        End Function

        Public Shared Function get_Personalnummer_suffix_formfield() As String
            ' The same y part as get_nachname_bhberechtigter_formfield. With 48 between prefix and
            ' suffix the result is TEXTFIELD.p0.x48.y20, exactly that getter's name.
            get_Personalnummer_suffix_formfield = ".y20"
        End Function

        ''' <summary>
        ''' Shares "TEXTFIELD.p0.x54" with get_antragssumme_formfield. Only the final part, y107
        ''' against y115, tells the two apart.
        ''' </summary>
        Public Shared Function get_belegzahl_formfield() As String
            get_belegzahl_formfield = "TEXTFIELD.p0.x54.y107"
        End Function

        Public Shared Function get_antragssumme_formfield() As String
            get_antragssumme_formfield = "TEXTFIELD.p0.x54.y115"
        End Function

        ''' <summary>
        ''' A check box rather than a text field. The state value this class offers is
        ''' get_antwort_formfield, "Yes".
        ''' </summary>
        Public Shared Function get_f1_nein_formfield() As String
            ' x168 appears only here. The other question boxes below all use x182 and differ only
            ' in their y part.
            get_f1_nein_formfield = "CHECKBOX.p0.x168.y136"
        End Function

        ''' <summary>
        ''' Begins with TEXTFIELD, not CHECKBOX, although it sits among the check box getters. It
        ''' receives text, not the "Yes" state.
        ''' </summary>
        Public Shared Function get_name_ehegatte_formfield() As String
            get_name_ehegatte_formfield = "TEXTFIELD.p0.x30.y163"
        End Function

        ''' <summary>
        ''' f2 to f5 share "CHECKBOX.p0.x182" and end in y180, y208, y230 and y252. The gaps are 28,
        ''' 22 and 22, so the values cannot be produced by a single step.
        ''' </summary>
        Public Shared Function get_f2_nein_formfield() As String
            get_f2_nein_formfield = "CHECKBOX.p0.x182.y180"
        End Function

        Public Shared Function get_f3_nein_formfield() As String
            get_f3_nein_formfield = "CHECKBOX.p0.x182.y208"
        End Function

        Public Shared Function get_f4_nein_formfield() As String
            get_f4_nein_formfield = "CHECKBOX.p0.x182.y230"
        End Function

        Public Shared Function get_f5_nein_formfield() As String
            get_f5_nein_formfield = "CHECKBOX.p0.x182.y252"
        End Function

        ''' <summary>
        ''' On p1, like the row prefixes below, rather than on p0 with the other personal fields.
        ''' </summary>
        Public Shared Function get_ort_datum_formfield() As String
            get_ort_datum_formfield = "TEXTFIELD.p1.x24.y225"
        End Function

        ''' <summary>
        ''' The p4 names reuse the parts x48.y20 and x48.y28 from the p0 applicant fields; only the
        ''' p part keeps each pair apart.
        ''' </summary>
        Public Shared Function get_vorname_formfield() As String
            get_vorname_formfield = "TEXTFIELD.p4.x48.y20"
        End Function

        Public Shared Function get_nachname_formfield() As String
            get_nachname_formfield = "TEXTFIELD.p4.x48.y28"
        End Function

        ''' <summary>
        ''' Row prefixes end in ".y" so that the appended number completes the last level. Appending
        ''' 57 gives TEXTFIELD.p1.x22.y57.
        ''' </summary>
        Public Shared Function get_prefix_belegnr_formfield() As String
            ' No dot at the end. Adding one would make the appended number a new level below "y"
            ' instead of completing it.
            get_prefix_belegnr_formfield = "TEXTFIELD.p1.x22.y"
        End Function

        Public Shared Function get_prefix_rechnungsdatum_formfield() As String
            ' Appending 57 gives TEXTFIELD.p1.x34.y57, the same y number as the first
            ' receipt-number cell built from get_prefix_belegnr_formfield.
            get_prefix_rechnungsdatum_formfield = "TEXTFIELD.p1.x34.y"
        End Function

        Public Shared Function get_prefix_leistungsart_formfield() As String
            ' Appending 119 gives TEXTFIELD.p1.x64.y119.
            get_prefix_leistungsart_formfield = "TEXTFIELD.p1.x64.y"
        End Function

        Public Shared Function get_antragsteller_rechnungsbetrag_formfield() As String
            ' A single letter with no separator. Joined with 57 from
            ' get_antragsteller_startwert_formfield it reads A57.
            get_antragsteller_rechnungsbetrag_formfield = "A"
        End Function

        ''' <summary>
        ''' The three start values 57, 119 and 157 are not evenly spaced (the gaps are 62 and 38).
        ''' Each must be kept as given and cannot be computed from the others.
        ''' </summary>
        Public Shared Function get_antragsteller_startwert_formfield() As Integer
            ' Appended to get_prefix_rechnungsdatum_formfield, 57 gives TEXTFIELD.p1.x34.y57.
            get_antragsteller_startwert_formfield = 57
        End Function

        Public Shared Function get_ehegatte_rechnungsbetrag_formfield() As String
            ' Joined with 119 from get_ehegatte_startwert_formfield this reads B119.
            get_ehegatte_rechnungsbetrag_formfield = "B"
        End Function

        Public Shared Function get_ehegatte_startwert_formfield() As Integer
            ' Appended to get_prefix_belegnr_formfield, 119 gives TEXTFIELD.p1.x22.y119.
            get_ehegatte_startwert_formfield = 119
        End Function

        Public Shared Function get_kind_rechnungsbetrag_formfield() As String
            ' Joined with 157 from get_kind_startwert_formfield this reads C157.
            get_kind_rechnungsbetrag_formfield = "C"
        End Function

        Public Shared Function get_kind_startwert_formfield() As Integer
            ' Appended to get_prefix_leistungsart_formfield, 157 gives TEXTFIELD.p1.x64.y157.
            get_kind_startwert_formfield = 157
        End Function

        Public Shared Function get_summe_formfield() As String
            ' All capitals, and not a dotted TEXTFIELD path like the names around it. Case
            ' matters, so "Summe" would name another field.
            get_summe_formfield = "SUMME"
        End Function

        Public Shared Function get_antwort_formfield() As String
            ' This class writes "Yes" to its check boxes. Other classes use "Ja", "ja", "On" or
            ' digits, so state values cannot be shared between classes.
            get_antwort_formfield = "Yes"
        End Function


    End Class

    ''' <summary>
    ''' Row field names are built from a prefix and a suffix. For applicant rows there is a second
    ''' set of "up13" suffixes, which must be kept apart from the plain ones.
    ''' </summary>
    Public Class MV

        Public Shared Function get_name_antragsteller_formfield() As String
            ' One space and no comma. MV_kurz and NDS return the same text from their own getters.
            get_name_antragsteller_formfield = "Name Vorname"
        End Function

        Public Shared Function get_personalnummer_formfield() As String
            ' The word "undefined" is an ordinary String literal, not a missing value. It must be
            ' kept as text exactly as written.
            get_personalnummer_formfield = "undefined"
        End Function

        Public Shared Function get_Dienststelle_formfield() As String
            ' Contains "ä". The source file's encoding must preserve it, or the name no longer
            ' matches the form.
            get_Dienststelle_formfield = "BeschäftigungsdienststelleRow1"
        End Function

        Public Shared Function get_geburtsdatum_antragsteller_formfield() As String
            get_geburtsdatum_antragsteller_formfield = "Geburtsdatum"
        End Function

        Public Shared Function get_antragssumme_formfield() As String
            ' The field name is the euro sign alone. It must survive the source file's encoding
            ' unchanged.
            get_antragssumme_formfield = "€"
        End Function

        Public Shared Function get_summe_krankenhaus_formfield() As String
            ' "Text5" is a generic name that several other classes also return for unrelated
            ' fields. Only this form decides what it holds here.
            get_summe_krankenhaus_formfield = "Text5"
        End Function

        Public Shared Function get_abschlag_erhalten_formfield() As String
            ' A field name, not a state value, even though other classes use the same word as a
            ' state.
            get_abschlag_erhalten_formfield = "nein"
        End Function

        Public Shared Function get_gehaltskonto_formfield() As String
            ' Three words with single spaces, all part of the name.
            get_gehaltskonto_formfield = "auf das Gehaltskonto"
        End Function

        Public Shared Function get_frage2_formfield() As String
            ' The numbered "nein" and "ja" names do not follow the getter numbers: frage2 is
            ' nein_2, frage3 uses nein_3 and ja_3, frage5 is nein_6 and frage6 is ja_7. Each
            ' mapping must be kept as written.
            get_frage2_formfield = "nein_2"
        End Function

        Public Shared Function get_frage3_nein_formfield() As String
            ' nein_3 and ja_3 share the suffix but are two different fields, told apart only by
            ' the word before the underscore.
            get_frage3_nein_formfield = "nein_3"
        End Function

        Public Shared Function get_frage3_ja_formfield() As String
            get_frage3_ja_formfield = "ja_3"
        End Function

        Public Shared Function get_frage5_formfield() As String
            ' The suffix 6 here belongs to the frage5 getter, one above its own number.
            get_frage5_formfield = "nein_6"
        End Function

        Public Shared Function get_frage6_ja_formfield() As String
            ' "ja_7" for frage6. No "nein_7" getter exists in this class.
            get_frage6_ja_formfield = "ja_7"
        End Function

        Public Shared Function get_ort_datum_formfield() As String
            ' "Ort Datum", one space and no comma. MV_kurz and SH_kurz return the same text.
            get_ort_datum_formfield = "Ort Datum"
        End Function

        Public Shared Function get_ehegatte_vorname_formfield() As String
            ' The spouse getters map to Text9, Text7 and Text8, not in getter order. Each literal
            ' is kept as given.
            get_ehegatte_vorname_formfield = "Text9"
        End Function

        Public Shared Function get_ehegatte_nachname_formfield() As String
            get_ehegatte_nachname_formfield = "Text7"
        End Function

        Public Shared Function get_ehegatte_geburtsdatum_formfield() As String
            get_ehegatte_geburtsdatum_formfield = "Text8"
        End Function

        Public Shared Function get_antragsteller_Beleg_prefix_formfield() As String
            ' "Be leg NrRow" has a space inside the word, while get_kind_Beleg_formfield uses
            ' "Beleg NrRow" without it. The two are distinct field names and both must stay as
            ' written.
            get_antragsteller_Beleg_prefix_formfield = "Be leg NrRow"
        End Function

        Public Shared Function get_antragsteller_Beleg_suffix_formfield() As String
            ' With a row number between prefix and suffix, row 2 would read "Be leg NrRow2_3".
            get_antragsteller_Beleg_suffix_formfield = "_3"
        End Function

        Public Shared Function get_antragsteller_Beleg_suffix_up13_formfield() As String
            ' The up13 form. With row 2 it would read "Be leg NrRow2_4", a different field from
            ' the "_3" one.
            get_antragsteller_Beleg_suffix_up13_formfield = "_4"
        End Function

        Public Shared Function get_antragsteller_leistungsart_prefix_formfield() As String
            ' The space inside "Leis tung" is part of the name. get_kind_leistungsart_formfield
            ' spells it without the space and names other fields.
            get_antragsteller_leistungsart_prefix_formfield = "Art der Leis tungRow"
        End Function

        Public Shared Function get_antragsteller_leistungsart_suffix_formfield() As String
            ' "Art der Leis tungRow" with row 2 and this suffix reads "Art der Leis tungRow2_3".
            get_antragsteller_leistungsart_suffix_formfield = "_3"
        End Function

        Public Shared Function get_antragsteller_leistungsart_suffix_up13_formfield() As String
            get_antragsteller_leistungsart_suffix_up13_formfield = "_4"
        End Function

        Public Shared Function get_antragsteller_rechnungsdatum_prefix_formfield() As String
            ' The space inside "Rechnungs datum" is part of the name. The same text is also
            ' returned for the spouse's up13 rows and for the children's rows.
            get_antragsteller_rechnungsdatum_prefix_formfield = "Rechnungs datumRow"
        End Function

        Public Shared Function get_antragsteller_rechnungsdatum_suffix_formfield() As String
            ' The rechnungsdatum suffixes are one lower than the other columns ("_2" and "_3",
            ' against "_3" and "_4"). A single suffix cannot serve every column.
            get_antragsteller_rechnungsdatum_suffix_formfield = "_2"
        End Function

        Public Shared Function get_antragsteller_rechnungsdatum_suffix_up13_formfield() As String
            ' The up13 suffix for the date column is "_3", the same text as the plain suffix of
            ' the other applicant columns. Suffixes must therefore be paired with their own
            ' prefix.
            get_antragsteller_rechnungsdatum_suffix_up13_formfield = "_3"
        End Function

        Public Shared Function get_antragsteller_rechnungsbetrag_prefix_formfield() As String
            ' Contains "€" directly before "Row". The same text is the amount prefix for spouse
            ' and children too, told apart only by suffix.
            get_antragsteller_rechnungsbetrag_prefix_formfield = "Betrag in €Row"
        End Function

        Public Shared Function get_antragsteller_rechnungsbetrag_suffix_formfield() As String
            get_antragsteller_rechnungsbetrag_suffix_formfield = "_3"
        End Function

        Public Shared Function get_antragsteller_rechnungsbetrag_suffix_up13_formfield() As String
            get_antragsteller_rechnungsbetrag_suffix_up13_formfield = "_4"
        End Function

        ''' <summary>
        ''' Same string as get_antragsteller_Beleg_prefix_formfield. Spouse and applicant fields
        ''' differ only in what is appended after it.
        ''' </summary>
        Public Shared Function get_ehegatte_Beleg_prefix_formfield() As String
            get_ehegatte_Beleg_prefix_formfield = "Be leg NrRow"
        End Function

        Public Shared Function get_ehegatte_beleg_up13_suffix_formfield() As String
            ' Only an up13 suffix is given for the spouse. None of the spouse getters has a plain
            ' counterpart like the applicant's "_3".
            get_ehegatte_beleg_up13_suffix_formfield = "_2"
        End Function

        Public Shared Function get_ehegatte_leistungsart_formfield() As String
            ' Same text as get_antragsteller_leistungsart_prefix_formfield. The spouse rows differ
            ' only by the "_2" suffix from get_ehegatte_leistungsart_up13_suffix_formfield.
            get_ehegatte_leistungsart_formfield = "Art der Leis tungRow"
        End Function

        Public Shared Function get_ehegatte_leistungsart_up13_suffix_formfield() As String
            get_ehegatte_leistungsart_up13_suffix_formfield = "_2"
        End Function

        Public Shared Function get_ehegatte_rechnungsdatum_prefix_formfield() As String
            ' Written without the inner space, while get_ehegatte_rechnungsdatum_up13_formfield
            ' has "Rechnungs datumRow". The two name different fields.
            get_ehegatte_rechnungsdatum_prefix_formfield = "RechnungsdatumRow"
        End Function

        Public Shared Function get_ehegatte_rechnungsdatum_up13_formfield() As String
            ' Same literal as get_antragsteller_rechnungsdatum_prefix_formfield and
            ' get_kind_rechnungsdatum_prefix_formfield.
            get_ehegatte_rechnungsdatum_up13_formfield = "Rechnungs datumRow"
        End Function

        Public Shared Function get_ehegatte_rechnungsbetrag_formfield() As String
            ' The spouse amount uses the shared "Betrag in €Row" prefix;
            ' get_ehegatte_rechnungsbetrag_up13_suffix_formfield gives it "_2".
            get_ehegatte_rechnungsbetrag_formfield = "Betrag in €Row"
        End Function

        Public Shared Function get_ehegatte_rechnungsbetrag_up13_suffix_formfield() As String
            get_ehegatte_rechnungsbetrag_up13_suffix_formfield = "_2"
        End Function

        Public Shared Function get_kind_Beleg_formfield() As String
            ' No suffix getter is paired with this name in the class.
            get_kind_Beleg_formfield = "Beleg NrRow"
        End Function

        Public Shared Function get_kind_name_formfield() As String
            ' Only the kind getter returns "NameRow", and no suffix getter is paired with it.
            get_kind_name_formfield = "NameRow"
        End Function

        Public Shared Function get_kind_leistungsart_formfield() As String
            get_kind_leistungsart_formfield = "Art der LeistungRow"
        End Function

        Public Shared Function get_kind_rechnungsdatum_prefix_formfield() As String
            get_kind_rechnungsdatum_prefix_formfield = "Rechnungs datumRow"
        End Function

        Public Shared Function get_kind_rechnungsdatum_suffix_formfield() As String
            ' The shared "Rechnungs datumRow" prefix is told apart by its suffix only: the
            ' applicant uses "_2" and "_3", the children "_4".
            get_kind_rechnungsdatum_suffix_formfield = "_4"
        End Function

        Public Shared Function get_kind_rechnungsbetrag_prefix_formfield() As String
            get_kind_rechnungsbetrag_prefix_formfield = "Betrag in €Row"
        End Function

        Public Shared Function get_kind_rechnungsbetrag_suffix_formfield() As String
            ' The amount suffixes are "_3" and "_4" for the applicant, "_2" for the spouse's up13
            ' rows and "_5" for children.
            get_kind_rechnungsbetrag_suffix_formfield = "_5"
        End Function

        ''' <summary>
        ''' These check box names end in "_" because a part is appended to them. "keiner_" also
        ''' appears in MV_kurz.
        ''' </summary>
        Public Shared Function get_aufwendungen_antragsteller_checkbox_formfield() As String
            ' Appending 1 gives "Antragsteller_1". The same word with and without the underscore
            ' gives different names.
            get_aufwendungen_antragsteller_checkbox_formfield = "Antragsteller_"
        End Function

        Public Shared Function get_aufwendungen_weiterer_checkbox_formfield() As String
            get_aufwendungen_weiterer_checkbox_formfield = "weiterer_"
        End Function

        Public Shared Function get_aufwendungen_ehegatte_checkbox_formfield() As String
            ' With a part appended it gives, for example, "Ehegatte_1".
            get_aufwendungen_ehegatte_checkbox_formfield = "Ehegatte_"
        End Function

        Public Shared Function get_aufwendungen_keiner_checkbox_formfield() As String
            get_aufwendungen_keiner_checkbox_formfield = "keiner_"
        End Function

        Public Shared Function get_antworten_formfield() As String
            ' The check box state this form expects. Case matters.
            get_antworten_formfield = "On"
        End Function

    End Class

    ''' <summary>
    ''' Repeats several of MV's literals (name, personal number, Dienststelle, birth date, Ort
    ''' Datum, keiner_, On). Each class holds its own copy, so changing one form's name does not
    ''' change the other.
    ''' </summary>
    Public Class MV_kurz

        Public Shared Function get_name_antragsteller_formfield() As String
            get_name_antragsteller_formfield = "Name Vorname"
        End Function

        Public Shared Function get_personalnummer_formfield() As String
            get_personalnummer_formfield = "undefined"
        End Function

        Public Shared Function get_Dienststelle_formfield() As String
            ' Contains "ä". MV holds the same text, and both copies must survive the source file's
            ' encoding.
            get_Dienststelle_formfield = "BeschäftigungsdienststelleRow1"
        End Function

        Public Shared Function get_geburtsdatum_antragsteller_formfield() As String
            get_geburtsdatum_antragsteller_formfield = "Geburtsdatum"
        End Function

        Public Shared Function get_antragssumme_formfield() As String
            ' Unlike MV, whose total is the euro sign alone, this form's total is a word.
            get_antragssumme_formfield = "Antragssumme"
        End Function

        Public Shared Function get_anzahl_belege_formfield() As String
            ' "EUR" runs straight into "Anzahl" with no space. Keep it as written.
            get_anzahl_belege_formfield = "EURAnzahl der Belege"
        End Function

        Public Shared Function get_gehaltskonto_formfield() As String
            ' Differs from MV's "auf das Gehaltskonto" by "mein". The two forms do not share this
            ' field name.
            get_gehaltskonto_formfield = "auf mein Gehaltskonto"
        End Function

        Public Shared Function get_ort_datum_formfield() As String
            get_ort_datum_formfield = "Ort Datum"
        End Function

        Public Shared Function get_aufwendungen_keiner_checkbox_formfield() As String
            get_aufwendungen_keiner_checkbox_formfield = "keiner_"
        End Function

        Public Shared Function get_antworten_formfield() As String
            ' "On" with a capital O; "on" would be a different state.
            get_antworten_formfield = "On"
        End Function

    End Class

    ''' <summary>
    ''' Receipt fields are "a" followed by a number. Each person group starts at its own number.
    ''' </summary>
    Public Class BRB 'Rheinland/Brandenburg

        Public Shared Function get_name_bhberechtigter_formfield() As String
            ' a1 is the name, a2 the birth date and a3 the personnel number, so getter order here
            ' is not number order.
            get_name_bhberechtigter_formfield = "a1"
        End Function

        Public Shared Function get_Personalnummer_formfield() As String
            get_Personalnummer_formfield = "a3"
        End Function

        Public Shared Function get_geburtsdatum_bhberechtigter_formfield() As String
            get_geburtsdatum_bhberechtigter_formfield = "a2"
        End Function

        Public Shared Function get_erstmalige_antragstellung_formfield() As String
            ' "a5" is a complete name. The getter names do not encode the number after "a".
            get_erstmalige_antragstellung_formfield = "a5"
        End Function

        Public Shared Function get_frage1_formfield() As String
            ' The question getters map to a9, a27, a34, a51, a136, ll18, a156, a187 and a182. The
            ' numbers are not evenly spaced and are kept as given.
            get_frage1_formfield = "a9"
        End Function

        Public Shared Function get_frage2_formfield() As String
            get_frage2_formfield = "a27"
        End Function

        Public Shared Function get_frage21_formfield() As String
            ' frage21 (a34) lies between frage2 (a27) and frage3 (a51) in number.
            get_frage21_formfield = "a34"
        End Function

        Public Shared Function get_frage3_formfield() As String
            get_frage3_formfield = "a51"
        End Function

        Public Shared Function get_frage4_formfield() As String
            get_frage4_formfield = "a136"
        End Function

        Public Shared Function get_frage5_formfield() As String
            ' "ll18" does not follow the "a" plus number pattern of the questions around it and
            ' cannot be built from get_prefix_formfield.
            get_frage5_formfield = "ll18"
        End Function

        Public Shared Function get_frage6_formfield() As String
            get_frage6_formfield = "a156"
        End Function

        Public Shared Function get_frage7_formfield() As String
            get_frage7_formfield = "a187"
        End Function

        Public Shared Function get_frage8_formfield() As String
            ' frage8 is a182, below frage7's a187.
            get_frage8_formfield = "a182"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            ' "a191" is written out, not built from get_prefix_formfield, like the question names.
            get_antragsdatum_formfield = "a191"
        End Function

        Public Shared Function get_prefix_formfield() As String
            ' Appending a start value gives the first field of a group. For example, "a" with 194
            ' gives a194.
            get_prefix_formfield = "a"
        End Function

        Public Shared Function get_antragsteller_belegstart_formfield() As Integer
            ' The start values lie 50 apart: 194, 244 and 294. The total field a344 is 294 + 50,
            ' the first number after the last group.
            get_antragsteller_belegstart_formfield = 194
        End Function

        Public Shared Function get_ehegatte_belegstart_formfield() As Integer
            ' 244 is 194 + 50. Appended to "a" it gives a244.
            get_ehegatte_belegstart_formfield = 244
        End Function

        Public Shared Function get_kinder_belegstart_formfield() As Integer
            ' 294 is 244 + 50. Appended to "a" it gives a294.
            get_kinder_belegstart_formfield = 294
        End Function

        Public Shared Function get_gesamtsumme_formfield() As String
            ' Written out in full rather than built from the prefix, so a change to
            ' get_prefix_formfield does not reach it.
            get_gesamtsumme_formfield = "a344"
        End Function

        Public Shared Function get_antwort_ja_formfield() As String
            ' "Ja" and "Nein" are state names with capital initials. Other classes use lower-case
            ' variants, which are different states.
            get_antwort_ja_formfield = "Ja"
        End Function

        Public Shared Function get_antwort_nein_formfield() As String
            ' "Nein" with a capital N, paired with "Ja" above.
            get_antwort_nein_formfield = "Nein"
        End Function

    End Class

    ''' <summary>
    ''' Row names end in one space, from Space(1). Anything appended is separated by that space, so
    ''' "Beleg" &amp; Space(1) &amp; 1 gives "Beleg 1".
    ''' </summary>
    Public Class Bund
        Public Shared Function get_name_bhberechtigter_formfield() As String
            ' The comma and the space are part of the name. Bundeswehr returns the same text.
            get_name_bhberechtigter_formfield = "Name, Vorname"
        End Function

        Public Shared Function get_amtsbezeichnung_formfield() As String
            get_amtsbezeichnung_formfield = "Amtsbezeichnung"
        End Function

        Public Shared Function get_geburtsdatum_bhberechtigter_formfield() As String
            get_geburtsdatum_bhberechtigter_formfield = "Geburtsdatum"
        End Function

        Public Shared Function get_personalnummer_formfield() As String
            get_personalnummer_formfield = "Personalnummer"
        End Function

        Public Shared Function get_Dienststelle_formfield() As String
            ' Bundeswehr returns the same "Dienststelle oder Einheit" from its own getter.
            get_Dienststelle_formfield = "Dienststelle oder Einheit"
        End Function

        Public Shared Function get_strasse_hausnr_bhberechtigter_formfield() As String
            ' Contains "ß", a comma, a hyphen and parentheses. Read as a qualified name, the dot
            ' after "Haus-Nr" starts a child level " (privat)".
            get_strasse_hausnr_bhberechtigter_formfield = "Straße, Haus-Nr. (privat)"
        End Function

        Public Shared Function get_plz_ort_bhberechtigter_formfield() As String
            ' The parentheses are part of the name. Bundeswehr holds the same text in two of its
            ' getters.
            get_plz_ort_bhberechtigter_formfield = "PLZ, Ort (privat)"
        End Function

        Public Shared Function get_angaben_beschaeftigung_formfield() As String
            ' Digit names joined by underscores. An underscore does not add a level, so "1_1" is
            ' one name, not a child of "1".
            get_angaben_beschaeftigung_formfield = "1_1"
        End Function

        Public Shared Function get_angaben_familienstand_formfield() As String
            get_angaben_familienstand_formfield = "2_1"
        End Function

        Public Shared Function get_aufwendungen_fuer_nicht_bhberechtigten_ehegatten_ja_keine_aenderung_formfield() As String
            ' Returns "2_1_1", the same as the _nein_ getter below. Choosing between the two
            ' getters does not change which field is addressed.
            get_aufwendungen_fuer_nicht_bhberechtigten_ehegatten_ja_keine_aenderung_formfield = "2_1_1"
        End Function

        Public Shared Function get_aufwendungen_fuer_nicht_bhberechtigten_ehegatten_nein_formfield() As String
            get_aufwendungen_fuer_nicht_bhberechtigten_ehegatten_nein_formfield = "2_1_1"
        End Function

        Public Shared Function get_beruecksichtigungsfaehige_kinder_formfield() As String
            ' "3_1" and "3_2" are separate names; neither is a child of "3".
            get_beruecksichtigungsfaehige_kinder_formfield = "3_1"
        End Function

        Public Shared Function get_kinder_beianderembhber_formfield() As String
            get_kinder_beianderembhber_formfield = "3_2"
        End Function

        Public Shared Function get_anderweitige_beihilfeberechtigung_formfield() As String
            ' "4_1_1" is three digit groups in one name.
            get_anderweitige_beihilfeberechtigung_formfield = "4_1_1"
        End Function

        Public Shared Function get_krankenversicherungsschutz_formfield() As String
            ' 5_1, 5_2_1 and 5_3_1 differ in how many groups they have. Each is copied as given.
            get_krankenversicherungsschutz_formfield = "5_1"
        End Function

        Public Shared Function get_zuschuss_pkvbeitraegen_formfield() As String
            get_zuschuss_pkvbeitraegen_formfield = "5_2_1"
        End Function

        Public Shared Function get_leistungen_auslandskv_formfield() As String
            get_leistungen_auslandskv_formfield = "5_3_1"
        End Function

        Public Shared Function get_rente_formfield() As String
            ' "6_9" and "6_9_1" are two names. The longer one is not a child of the shorter one
            ' because there is no dot.
            get_rente_formfield = "6_9"
        End Function

        Public Shared Function get_rente_beantragt_formfield() As String
            get_rente_beantragt_formfield = "6_9_1"
        End Function

        Public Shared Function get_empfaender_uebergangsgebuehrnisse_formfield() As String
            ' "6_1", although the getter sits after the 6_9 getters. Order in the file has no
            ' effect on the names.
            get_empfaender_uebergangsgebuehrnisse_formfield = "6_1"
        End Function

        Public Shared Function get_unfall_formfield() As String
            get_unfall_formfield = "7_1"
        End Function

        Public Shared Function get_aufwendungen_fuer_taetigkeit_naher_angehoeriger_formfield() As String
            get_aufwendungen_fuer_taetigkeit_naher_angehoeriger_formfield = "8_1"
        End Function

        Public Shared Function get_pflegepauschale_formfield() As String
            get_pflegepauschale_formfield = "9_1"
        End Function

        Public Shared Function get_aufwendungen_fuer_ausgeschlossene_leistungen_formfield() As String
            get_aufwendungen_fuer_ausgeschlossene_leistungen_formfield = "10_1"
        End Function

        Public Shared Function get_ausland_ukv_formfield() As String
            get_ausland_ukv_formfield = "11_4"
        End Function

        Public Shared Function get_ausland_mitflieger_formfield() As String
            get_ausland_mitflieger_formfield = "11_5"
        End Function

        Public Shared Function get_ausland_formfield() As String
            ' The names are 11_1, 11_4 and 11_5, while the getters appear in the file as 11_4,
            ' 11_5, 11_1.
            get_ausland_formfield = "11_1"
        End Function

        Public Shared Function get_abschlag_erhalten_formfield() As String
            ' "12_1" and "12_2" also appear in Bundeswehr under its f14 getters.
            get_abschlag_erhalten_formfield = "12_1"
        End Function

        Public Shared Function get_gehaltskonto_formfield() As String
            get_gehaltskonto_formfield = "12_2"
        End Function

        Public Shared Function get_ort_formfield() As String
            ' "13a_ort" and "13b_datum" differ in both the letter and the word after the
            ' underscore.
            get_ort_formfield = "13a_ort"
        End Function

        Public Shared Function get_datum_formfield() As String
            get_datum_formfield = "13b_datum"
        End Function

        Public Shared Function get_belegnr_formfield() As String
            ' Space(1) yields one space, so this equals the literal "Beleg " used in Bundeswehr.
            ' Both styles produce the same string.
            get_belegnr_formfield = "Beleg" & Space(1)
        End Function

        Public Shared Function get_patient_formfield() As String
            ' Appending 2 gives "Person A, E, K 2". The commas stay part of the name.
            get_patient_formfield = "Person A, E, K" & Space(1)
        End Function

        Public Shared Function get_rechnungsdatum_formfield() As String
            ' Appending 3 gives "Datum der Rechnung 3".
            get_rechnungsdatum_formfield = "Datum der Rechnung" & Space(1)
        End Function

        Public Shared Function get_leistungsart_formfield() As String
            get_leistungsart_formfield = "Art der Leistung" & Space(1)
        End Function

        Public Shared Function get_rechnungsbetrag_formfield() As String
            get_rechnungsbetrag_formfield = "Rechnungsbetrag" & Space(1)
        End Function

        Public Shared Function get_kostenerstattung_formfield() As String
            ' Appending 1 gives "Kostenerstattung von anderer Seite 1". Bundeswehr returns the
            ' same row text from get_beihilfesatz_formfield.
            get_kostenerstattung_formfield = "Kostenerstattung von anderer Seite" & Space(1)
        End Function

        Public Shared Function get_kindname_formfield() As String
            ' Appending 2 gives "bei mehreren Kindern Name des Kindes 2".
            get_kindname_formfield = "bei mehreren Kindern Name des Kindes" & Space(1)
        End Function

        Public Shared Function get_exportwert_1_formfield() As String
            ' The state values "1", "2" and "3" are strings. They are written and compared as
            ' text, not as numbers.
            get_exportwert_1_formfield = "1"
        End Function

        Public Shared Function get_exportwert_2_formfield() As String
            get_exportwert_2_formfield = "2"
        End Function

        Public Shared Function get_exportwert_3_formfield() As String
            get_exportwert_3_formfield = "3"
        End Function

    End Class

    ''' <summary>
    ''' Most names start with "S1" followed by a space. A few use a dot instead, and by PDF naming
    ''' rules that makes them children of "S1".
    ''' </summary>
    Public Class BY
        Public Shared Function get_name_versicherungsnehmer_formfield() As String
            ' "S1" and one space start the name. With a dot instead of the space the name would
            ' sit below "S1" as a child.
            get_name_versicherungsnehmer_formfield = "S1 Name"
        End Function

        Public Shared Function get_vorname_versicherungsnehmer_formfield() As String
            get_vorname_versicherungsnehmer_formfield = "S1 Vorname"
        End Function

        Public Shared Function get_geschaeftszeichen_formfield() As String
            ' "S1 GZ" uses a space; get_s2_s3_geschaeftszeichen_formfield uses a dot and a longer
            ' word.
            get_geschaeftszeichen_formfield = "S1 GZ"
        End Function

        Public Shared Function get_personalnummer_formfield() As String
            get_personalnummer_formfield = "S1 PersNr"
        End Function

        Public Shared Function get_s2_s3_geschaeftszeichen_formfield() As String
            ' "S1.Geschäftszeichen" uses a dot where get_geschaeftszeichen_formfield uses a space.
            ' As a qualified name, this one is a child of "S1", not a sibling.
            get_s2_s3_geschaeftszeichen_formfield = "S1.Geschäftszeichen"
        End Function

        Public Shared Function get_geburtsdatum_tag_formfield() As String
            ' The birth date is split over three names, S1 Tag, S1 Monat and S1 Jahr, so each
            ' receives its own part.
            get_geburtsdatum_tag_formfield = "S1 Tag"
        End Function

        Public Shared Function get_geburtsdatum_monat_formfield() As String
            get_geburtsdatum_monat_formfield = "S1 Monat"
        End Function

        Public Shared Function get_geburtsdatum_jahr_formfield() As String
            get_geburtsdatum_jahr_formfield = "S1 Jahr"
        End Function

        Public Shared Function get_dienststelle_formfield() As String
            get_dienststelle_formfield = "S1 Dienststelle"
        End Function

        Public Shared Function get_adresse1_formfield() As String
            ' "S1 Adresse1" and "S1 Adresse2" carry the "S1 " prefix.
            get_adresse1_formfield = "S1 Adresse1"
        End Function

        Public Shared Function get_adresse2_formfield() As String
            get_adresse2_formfield = "S1 Adresse2"
        End Function

        Public Shared Function get_adresse3_formfield() As String
            ' "Adresse3" has no "S1 " prefix, unlike Adresse1 and Adresse2.
            get_adresse3_formfield = "Adresse3"
        End Function

        Public Shared Function get_frage1_formfield() As String
            ' "S1 Frage1" has no space before the 1, while the question 2 and 3 names read "Frage
            ' 2" and "Frage 3" with a space.
            get_frage1_formfield = "S1 Frage1"
        End Function

        Public Shared Function get_unterschrift_formfield() As String
            ' Written as given; the name does not have to be a whole word.
            get_unterschrift_formfield = "S1 Beihilfeber"
        End Function

        Public Shared Function get_name_ehegatte_formfield() As String
            ' A dot, not a space, after S1, so as a qualified name this sits below "S1", as the
            ' Geschäftszeichen name does.
            get_name_ehegatte_formfield = "S1.NameEhegatte"
        End Function

        Public Shared Function get_ehegatte_eigene_bhberechtigung_formfield() As String
            ' The text after "S1 Frage 2" keeps these names apart: "Beihilfe", "Einkünfte" and
            ' "Einkünfte2".
            get_ehegatte_eigene_bhberechtigung_formfield = "S1 Frage 2 Beihilfe"
        End Function

        Public Shared Function get_ehegatte_einkuenfte_1_formfield() As String
            get_ehegatte_einkuenfte_1_formfield = "S1 Frage 2 Einkünfte"
        End Function

        Public Shared Function get_ehegatte_einkuenfte_2_formfield() As String
            ' Differs from get_ehegatte_einkuenfte_1_formfield only by the trailing 2, with no
            ' space before it.
            get_ehegatte_einkuenfte_2_formfield = "S1 Frage 2 Einkünfte2"
        End Function

        Public Shared Function get_f3_formfield() As String
            get_f3_formfield = "S1 Frage 3 Unfall"
        End Function

        Public Shared Function get_anzahl_belege_formfield() As String
            ' Also under "S1 Frage 2", alongside the spouse names.
            get_anzahl_belege_formfield = "S1 Frage 2 Belege"
        End Function

        Public Shared Function get_summe_aufwendungen_formfield() As String
            ' No "S1" prefix; "Seite 3 Summe" starts with "Seite 3" and one space.
            get_summe_aufwendungen_formfield = "Seite 3 Summe"
        End Function

        Public Shared Function get_antragsdatum_tag_formfield() As String
            ' The application date is split into three names like the birth date: AntrgTag,
            ' AntrgMonat and AntrgJahr.
            get_antragsdatum_tag_formfield = "S1 AntrgTag"
        End Function

        Public Shared Function get_antragsdatum_monat_formfield() As String
            get_antragsdatum_monat_formfield = "S1 AntrgMonat"
        End Function

        Public Shared Function get_antragsdatum_jahr_formfield() As String
            get_antragsdatum_jahr_formfield = "S1 AntrgJahr"
        End Function

        Public Shared Function get_frage8_formfield() As String
            ' The getter says frage8 while the field says "Frage 7", and frage9 maps to "Frage 8".
            ' Getter and form numbering differ by one here.
            get_frage8_formfield = "S2 Frage 7 Aufwendungen"
        End Function

        Public Shared Function get_frage9_formfield() As String
            ' Starts with "S2". The "ä" inside must survive the source file's encoding.
            get_frage9_formfield = "S2 Frage 8 wahlärztliche Leistung"
        End Function

        Public Shared Function get_s3_name_antragsteller_formfield() As String
            ' "Seite3" has no space here, while "Seite 3 Summe" has one.
            get_s3_name_antragsteller_formfield = "Seite3_Antragsteller"
        End Function

        Public Shared Function get_s3_antragsdatum_formfield() As String
            get_s3_antragsdatum_formfield = "S1 Antragsdatum"
        End Function

        Public Shared Function get_belege_aelk_prefix_formfield() As String
            ' Joined with a row number, "Seite 3_Auswahl. " & 2 gives "Seite 3_Auswahl. 2", the
            ' child " 2" below "Seite 3_Auswahl" when read as a qualified name.
            get_belege_aelk_prefix_formfield = "Seite 3_Auswahl" & "." & Space(1) ' Space ist notwendig, denn wenn im feld "." steht, versteht VB nicht wie aufzulösen
        End Function

        Public Shared Function get_belege_kindname_prefix_formfield() As String
            ' Built like the Auswahl prefix above: a dot, then one space, for the same reason.
            get_belege_kindname_prefix_formfield = "Seite3_Vorname" & "." & Space(1)
        End Function

        Public Shared Function get_belege_rechnungsdatum_prefix_formfield() As String
            ' Same dot and space ending as the two prefixes above.
            get_belege_rechnungsdatum_prefix_formfield = "Seite 3 Rechnungsdatum" & "." & Space(1)
        End Function

        Public Shared Function get_belege_rechnungsbetrag_prefix_formfield() As String
            ' Unlike the three prefixes above, no dot or space is added here. Anything appended
            ' follows "Betrag" directly.
            get_belege_rechnungsbetrag_prefix_formfield = "Seite 3 Betrag"
        End Function

        Public Shared Function get_antwort_nein_formfield() As String
            ' "nein" is lower case and "Ja" below has a capital. States are case-sensitive, so
            ' both must stay as written.
            get_antwort_nein_formfield = "nein"
        End Function

        Public Shared Function get_antwort_Ja_formfield() As String
            get_antwort_Ja_formfield = "Ja"
        End Function


    End Class

    ''' <summary>
    ''' Short abbreviated names, two sentence-like names and eight numbered check boxes, all
    ''' returned as fixed Strings.
    ''' </summary>
    Public Class BW
        Public Shared Function get_arbeitsgebiet_formfield() As String
            ' Short abbreviations like "AG" and "AntrDat" are names exactly as written; they are
            ' not expanded.
            get_arbeitsgebiet_formfield = "AG"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            get_antragsdatum_formfield = "AntrDat"
        End Function

        Public Shared Function get_erstantrag_formfield() As String
            ' "ErstA" and "FolgeA" differ by the word before "A"; case must match.
            get_erstantrag_formfield = "ErstA"
        End Function

        Public Shared Function get_folgeantrag_formfield() As String
            get_folgeantrag_formfield = "FolgeA"
        End Function

        Public Shared Function get_anzahl_belege_formfield() As String
            ' The name contains two spaces before "Bitte". It must be copied exactly.
            get_anzahl_belege_formfield = "Freiwillige Angabe Anzahl der beiliegenden Belege Rechnungen Rezepte sonstige Nachweise  Bitte dem Antrag maximal 15 Belege beilegen"
        End Function

        Public Shared Function get_summe_aufwendungen_formfield() As String
            ' "sonsti ge" has a space inside the word. That space belongs to the field name.
            get_summe_aufwendungen_formfield = "Freiwillige Angabe Summe der geltend gemachten Belege Rechnungen Rezepte sonsti ge Nachweise in Euro"
        End Function

        Public Shared Function get_einverstaendnisserklaerung_nein1_formfield() As String
            ' The "nein" boxes are the odd numbers 25, 27, 29 and 31, and the "ja" boxes are the
            ' even numbers 26, 28, 30 and 32. Each question's "ja" box is its "nein" box plus one,
            ' so box 25 pairs with 26.
            get_einverstaendnisserklaerung_nein1_formfield = "Check Box25"
        End Function

        Public Shared Function get_einverstaendnisserklaerung_nein2_formfield() As String
            ' "Check Box27"; its ja partner is Check Box28.
            get_einverstaendnisserklaerung_nein2_formfield = "Check Box27"
        End Function

        Public Shared Function get_einverstaendnisserklaerung_nein3_formfield() As String
            ' Check Box29 pairs with Check Box30.
            get_einverstaendnisserklaerung_nein3_formfield = "Check Box29"
        End Function

        Public Shared Function get_einverstaendnisserklaerung_nein4_formfield() As String
            ' Check Box31 pairs with Check Box32.
            get_einverstaendnisserklaerung_nein4_formfield = "Check Box31"
        End Function

        Public Shared Function get_einverstaendnisserklaerung_ja1_formfield() As String
            ' "Check Box26", the partner of Check Box25. One space between "Check" and "Box", none
            ' before the number.
            get_einverstaendnisserklaerung_ja1_formfield = "Check Box26"
        End Function

        Public Shared Function get_einverstaendnisserklaerung_ja2_formfield() As String
            get_einverstaendnisserklaerung_ja2_formfield = "Check Box28"
        End Function

        Public Shared Function get_einverstaendnisserklaerung_ja3_formfield() As String
            get_einverstaendnisserklaerung_ja3_formfield = "Check Box30"
        End Function

        Public Shared Function get_einverstaendnisserklaerung_ja4_formfield() As String
            get_einverstaendnisserklaerung_ja4_formfield = "Check Box32"
        End Function

        Public Shared Function get_exportwert_formfield() As String
            ' "Ja" is the state written to these check boxes. Case matters.
            get_exportwert_formfield = "Ja"
        End Function

    End Class

    ''' <summary>
    ''' Many names here are the same as Bund's (for example "12_1", "13a_ort" and the row names with
    ''' trailing spaces). Each class keeps its own copy.
    ''' </summary>
    Public Class Bundeswehr
        Public Shared Function get_Absender_formfield() As String
            ' A label-style name with no separator.
            get_Absender_formfield = "Absenderadresse"
        End Function

        Public Shared Function get_beihilfestelle_formfield() As String
            get_beihilfestelle_formfield = "Auswahl_Beihilfestelle"
        End Function

        Public Shared Function get_beihilfestelle0_formfield() As String
            ' "Beihilfestelle_Text0" to "_Text2" are three sibling names. The digit is part of the
            ' name, not a level.
            get_beihilfestelle0_formfield = "Beihilfestelle_Text0"
        End Function

        Public Shared Function get_beihilfestelle1_formfield() As String
            get_beihilfestelle1_formfield = "Beihilfestelle_Text1"
        End Function

        Public Shared Function get_beihilfestelle2_formfield() As String
            get_beihilfestelle2_formfield = "Beihilfestelle_Text2"
        End Function

        Public Shared Function get_hohe_aufwendungen_formfield() As String
            ' A field name; its state comes from get_hohe_aufwendungen_exportwert_formfield.
            get_hohe_aufwendungen_formfield = "hoher_betrag"
        End Function

        Public Shared Function get_hohe_aufwendungen_exportwert_formfield() As String
            ' "2" is this check box's state, while get_exportwert_formfield is "1". The two values
            ' cannot replace each other.
            get_hohe_aufwendungen_exportwert_formfield = "2"
        End Function

        Public Shared Function get_hohe_aufwendungen_betrag_formfield() As String
            ' Extends "hoher_betrag" with "_auswahl". No dot, so it is a sibling name, not a
            ' child.
            get_hohe_aufwendungen_betrag_formfield = "hoher_betrag_auswahl"
        End Function

        Public Shared Function get_name_antragsteller_formfield() As String
            get_name_antragsteller_formfield = "Name, Vorname"
        End Function

        Public Shared Function get_amtsbezeichnung_formfield() As String
            get_amtsbezeichnung_formfield = "Amtsbezeichnung"
        End Function

        Public Shared Function get_personenkennziffer_formfield() As String
            ' The hyphen in "PK-Nr" is part of the name.
            get_personenkennziffer_formfield = "PK-Nr"
        End Function

        Public Shared Function get_dienststelle_formfield() As String
            get_dienststelle_formfield = "Dienststelle oder Einheit"
        End Function

        ''' <summary>
        ''' Returns the same literal as get_strasse_hausnummer_formfield, so both getters address
        ''' one field. The same holds for the two PLZ getters.
        ''' </summary>
        Public Shared Function get_privat_strasse_hausnr_formfield() As String
            get_privat_strasse_hausnr_formfield = "Straße, Haus-Nr. (privat)"
        End Function

        Public Shared Function get_privat_plz_ort_formfield() As String
            get_privat_plz_ort_formfield = "PLZ, Ort (privat)"
        End Function

        Public Shared Function get_geburtsdatum_formfield() As String
            get_geburtsdatum_formfield = "Geburtsdatum"
        End Function

        Public Shared Function get_strasse_hausnummer_formfield() As String
            get_strasse_hausnummer_formfield = "Straße, Haus-Nr. (privat)"
        End Function

        Public Shared Function get_plz_ort_formfield() As String
            get_plz_ort_formfield = "PLZ, Ort (privat)"
        End Function

        Public Shared Function get_keine_aenderungen_formfield() As String
            ' "Ä" is part of the name and must survive the file's encoding.
            get_keine_aenderungen_formfield = "keine Änderungen"
        End Function

        Public Shared Function get_keine_aenderungen_exportwert_formfield() As String
            ' "Ja" is the state for this box, while get_exportwert_formfield is "1".
            get_keine_aenderungen_exportwert_formfield = "Ja"
        End Function

        ''' <summary>
        ''' The number in the getter's name (f13) differs from the digits in the field name (11_1).
        ''' Neither can be derived from the other. The same applies to the f14 getters and "12_x".
        ''' </summary>
        Public Shared Function get_f13_nein_formfield() As String
            get_f13_nein_formfield = "11_1"
        End Function

        Public Shared Function get_f14_abschlag_formfield() As String
            ' The same "12_1" literal as Bund's get_abschlag_erhalten_formfield.
            get_f14_abschlag_formfield = "12_1"
        End Function

        Public Shared Function get_f14_konto_formfield() As String
            get_f14_konto_formfield = "12_2"
        End Function

        Public Shared Function get_antragsort_formfield() As String
            ' The same literal as Bund's get_ort_formfield.
            get_antragsort_formfield = "13a_ort"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            get_antragsdatum_formfield = "13b_datum"
        End Function

        Public Shared Function get_beleg_formfield() As String
            ' The trailing space is part of the name and separates anything appended, as in Bund.
            get_beleg_formfield = "Beleg "
        End Function

        Public Shared Function get_Person_formfield() As String
            ' Appending 1 gives "Person A, E, K 1".
            get_Person_formfield = "Person A, E, K "
        End Function

        Public Shared Function get_rechnungsdatum_formfield() As String
            get_rechnungsdatum_formfield = "Datum der Rechnung "
        End Function

        Public Shared Function get_Leistungsart_formfield() As String
            get_Leistungsart_formfield = "Art der Leistung "
        End Function

        Public Shared Function get_rechnungsbetrag_formfield() As String
            ' Appending 4 gives "Rechnungsbetrag 4".
            get_rechnungsbetrag_formfield = "Rechnungsbetrag "
        End Function

        Public Shared Function get_beihilfesatz_formfield() As String
            ' The same text as Bund's get_kostenerstattung_formfield, written here with the space
            ' inside the quotes.
            get_beihilfesatz_formfield = "Kostenerstattung von anderer Seite "
        End Function

        Public Shared Function get_gesamtsumme_formfield() As String
            ' No trailing space, so it is a complete name, not a row prefix.
            get_gesamtsumme_formfield = "Gesamtsumme"
        End Function

        Public Shared Function get_kind_Name_formfield() As String
            ' Appending 2 gives "bei mehreren Kindern Name des Kindes 2".
            get_kind_Name_formfield = "bei mehreren Kindern Name des Kindes "
        End Function

        Public Shared Function get_exportwert_formfield() As String
            ' "1" is text. Bund's own state values are "1", "2" and "3".
            get_exportwert_formfield = "1"
        End Function

    End Class

    ''' <summary>
    ''' Nine fixed names plus four column start values, which are Strings.
    ''' </summary>
    Public Class SL        '' Saarland
        Public Shared Function get_name_vorname_antragsteller_formfield() As String
            ' Spaces only, no comma, between the words.
            get_name_vorname_antragsteller_formfield = "Name Vorname des Beihilfeberechtigten"
        End Function

        Public Shared Function get_geburtsdatum_antragsteller_formfield() As String
            get_geburtsdatum_antragsteller_formfield = "Geburtsdatum"
        End Function

        Public Shared Function get_anschrift_antragsteller_formfield() As String
            ' The word "Anschrift" also names Kurzantrag_SN's address field.
            get_anschrift_antragsteller_formfield = "Anschrift"
        End Function

        Public Shared Function get_Dienststelle_formfield() As String
            ' Lower-case "letzte" at the start; case matters.
            get_Dienststelle_formfield = "letzte Dienststelle"
        End Function

        Public Shared Function get_Personalnummer_formfield() As String
            ' Starts with the digit 8 run into the word; the whole text is the name.
            get_Personalnummer_formfield = "8stellige Personalnummer"
        End Function

        Public Shared Function get_ort_formfield() As String
            get_ort_formfield = "Ort"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            get_antragsdatum_formfield = "Datum"
        End Function

        Public Shared Function get_hoechste_einzelrechnung_formfield() As String
            ' Contains "ö". Copy it character for character, exactly as spelled here.
            get_hoechste_einzelrechnung_formfield = "höchste Einzelrechung"
        End Function

        Public Shared Function get_gesamtsumme_formfield() As String
            ' A generic numbered name; nothing else in this class identifies it.
            get_gesamtsumme_formfield = "Text56"
        End Function


        ''' <summary>
        ''' Returns the String "2" rather than an Integer like the start values in other classes, so
        ''' arithmetic on it needs a conversion first. The same holds for the spalte3 to spalte5
        ''' getters.
        ''' </summary>
        Public Shared Function get_startwert_spalte2_formfield() As String
            get_startwert_spalte2_formfield = "2"
        End Function

        Public Shared Function get_startwert_spalte3_formfield() As String
            ' CInt(get_startwert_spalte3_formfield()) gives 3. Without the conversion, & would
            ' join it as text.
            get_startwert_spalte3_formfield = "3"
        End Function

        Public Shared Function get_startwert_spalte4_formfield() As String
            get_startwert_spalte4_formfield = "4"
        End Function

        Public Shared Function get_startwert_spalte5_formfield() As String
            ' The highest of the four column values, "2" to "5", each one more than the last.
            get_startwert_spalte5_formfield = "5"
        End Function

    End Class

    ''' <summary>
    ''' Seven fixed label names with no prefixes or counters.
    ''' </summary>
    Public Class NW ' Nordrhein-Westfalen
        Public Shared Function get_name_vorname_antragsteller_formfield() As String
            ' The slash and the comma are plain characters. Essen returns the same text.
            get_name_vorname_antragsteller_formfield = "Antragsteller/in Name, Vorname"
        End Function

        Public Shared Function get_Beihilfenummer_formfield() As String
            get_Beihilfenummer_formfield = "Beihilfenummer"
        End Function

        Public Shared Function get_geburtsdatum_antragsteller_formfield() As String
            get_geburtsdatum_antragsteller_formfield = "Geburtsdatum"
        End Function

        Public Shared Function get_Dienststelle_formfield() As String
            get_Dienststelle_formfield = "Dienststelle"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            ' Essen and kvw return the same text. "Datum Unterschrift" without the comma, used
            ' elsewhere, is a different name.
            get_antragsdatum_formfield = "Datum, Unterschrift"
        End Function

        Public Shared Function get_gesamtaufwendungen_formfield() As String
            ' Ends with "ca" and no dot. Essen returns the same text.
            get_gesamtaufwendungen_formfield = "Gesamtbetrag der Aufwendungen ca"
        End Function

        Public Shared Function get_anzahl_beleg_formfield() As String
            ' The same text as in Kurzantrag_LSA, Essen and Hessen_K.
            get_anzahl_beleg_formfield = "Anzahl der Belege"
        End Function

    End Class

    ''' <summary>
    ''' Some getters here have no "get_" prefix (Abschlag, gesamtbetrag_aufwendungen,
    ''' anzahl_belege). Callers must use these names as they stand.
    ''' </summary>
    Public Class Kurzantrag_SN 'Sachsen
        Public Shared Function get_name_antragsteller_formfield() As String
            ' Hessen_K returns the same text from its own getter.
            get_name_antragsteller_formfield = "Antragstellerin Name Vorname"
        End Function

        Public Shared Function get_Geburtsdatum_antragsteller_formfield() As String
            ' "Geburtsdatum" runs into "in" with no space. The literal must stay as written.
            get_Geburtsdatum_antragsteller_formfield = "Geburtsdatumin Sterbefällen Sterbedatum"
        End Function

        Public Shared Function get_Personalnummer_formfield() As String
            ' Two words run together in "OrgNrPersonalnummer"; keep the text exactly.
            get_Personalnummer_formfield = "AZ OrgNrPersonalnummer Zwingend anzugeben"
        End Function

        Public Shared Function get_anschrift_antragsteller_formfield() As String
            get_anschrift_antragsteller_formfield = "Anschrift"
        End Function

        Public Shared Function Abschlag() As String
            ' This literal and get_Abschlag_nein's are separate copies of "Abschlag" and must
            ' change together.
            Abschlag = "Abschlag"
        End Function

        Public Shared Function gesamtbetrag_aufwendungen() As String
            ' Called as Kurzantrag_SN.gesamtbetrag_aufwendungen(), without get_ or _formfield.
            gesamtbetrag_aufwendungen = "Gesamtbetrag der beantragten Aufwendungen"
        End Function

        Public Shared Function anzahl_belege() As String
            ' Contains "ü"; the file's encoding must keep it.
            anzahl_belege = "Anzahl der beigefügten Belege"
        End Function

        Public Shared Function get_ort_antragsdatum_formfield() As String
            get_ort_antragsdatum_formfield = "Ort"
        End Function

        Public Shared Function get_name_antragsteller_tabelle_formfield() As String
            get_name_antragsteller_tabelle_formfield = "Zum Beihilfeantrag von Frau Herrn"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            ' The short word "vom" is the whole name.
            get_antragsdatum_formfield = "vom"
        End Function

        Public Shared Function get_aek_prefix_formfield() As String
            ' Letters separated by single spaces; the spaces are part of the name.
            get_aek_prefix_formfield = "A E L K"
        End Function

        Public Shared Function get_vorname_prefix_formfield() As String
            get_vorname_prefix_formfield = "Vorname des Kindes"
        End Function

        Public Shared Function get_rechnungsdatum_prefix_formfield() As String
            ' Appending 1 gives "Rechnungsdatum1"; no separator ends the prefix.
            get_rechnungsdatum_prefix_formfield = "Rechnungsdatum"
        End Function

        Public Shared Function get_rechnungsbetrag_prefix_formfield() As String
            ' Appending 1 gives "Betrag in EUR1".
            get_rechnungsbetrag_prefix_formfield = "Betrag in EUR"
        End Function

        Public Shared Function gesamtbetrag_aufwendungen_tabelle() As String
            ' This equals get_rechnungsbetrag_prefix_formfield followed by "Gesamtbetrag".
            gesamtbetrag_aufwendungen_tabelle = "Betrag in EURGesamtbetrag"
        End Function

        ''' <summary>
        ''' Returns the same "Abschlag" as Abschlag(), so both getters address one field.
        ''' </summary>
        Public Shared Function get_Abschlag_nein() As String
            get_Abschlag_nein = "Abschlag"
        End Function

        Public Shared Function get_Auswahl_nein() As String
            ' Letters and a digit run together with no space.
            get_Auswahl_nein = "Auswahl2"
        End Function

    End Class

    ''' <summary>
    ''' Several field names here are whole question sentences, including the trailing question mark.
    ''' Each must be copied in full.
    ''' </summary>
    Public Class Essen 'Essen
        Public Shared Function get_name_antragsteller_formfield() As String
            get_name_antragsteller_formfield = "Antragsteller/in Name, Vorname"
        End Function

        Public Shared Function get_Geburtsdatum_antragsteller_formfield() As String
            get_Geburtsdatum_antragsteller_formfield = "Geburtsdatum"
        End Function

        Public Shared Function get_Personalnummer_formfield() As String
            ' A personnel-number getter whose text is "Beihilfenummer", as in NW and KVSA.
            get_Personalnummer_formfield = "Beihilfenummer"
        End Function

        Public Shared Function get_dienststelle_formfield() As String
            get_dienststelle_formfield = "Dienststelle"
        End Function

        Public Shared Function get_datenspeicherung_nein_formfield() As String
            ' The dot after "ggf" is a level separator when the string is read as a qualified
            ' name.
            get_datenspeicherung_nein_formfield = "ggf. bitte ankreuzen"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            get_antragsdatum_formfield = "Datum, Unterschrift"
        End Function

        Public Shared Function gesamtbetrag_aufwendungen() As String
            gesamtbetrag_aufwendungen = "Gesamtbetrag der Aufwendungen ca"
        End Function

        Public Shared Function anzahl_belege() As String
            anzahl_belege = "Anzahl der Belege"
        End Function

        Public Shared Function get_bankverbindung_nein_formfield() As String
            ' A whole sentence without a question mark. The "ä" inside must survive the file's
            ' encoding.
            get_bankverbindung_nein_formfield = "Erstantrag oder hat sich Ihre Bankverbindung geändert"
        End Function

        Public Shared Function get_anschrift_nein_formfield() As String
            get_anschrift_nein_formfield = "Erstantrag oder hat sich die Adresse geändert"
        End Function

        Public Shared Function get_wiederholte_antragstellung_nein_formfield() As String
            ' Starts with "Ä" and ends with "?"; both are part of the name.
            get_wiederholte_antragstellung_nein_formfield = "Änderungen zu Nummer 1 bis 6?"
        End Function

        Public Shared Function get_f7_nein_formfield() As String
            ' A long question text. A single changed character in it names a different field.
            get_f7_nein_formfield = "Bestehen zu den geltend gemachten Aufwendungen Ansprüche aufgrund von sonstigen Rechtsvorschriften oder arbeitsvertraglichen Vereinbarungen?"
        End Function

        Public Shared Function get_f8_nein_formfield() As String
            get_f8_nein_formfield = "Werden Aufwendungen aufgrund von Unfällen gemacht?"
        End Function

        Public Shared Function get_f9_nein_formfield() As String
            get_f9_nein_formfield = "Werden Aufwendungen aus den nachfolgend genannten Bereichen geltend gemacht?"
        End Function

        Public Shared Function get_exportwert_ja_formfield() As String
            ' "Ja" and "Nein" are both capitalised; get_exportwert_nein_klein_formfield adds
            ' lower-case "nein".
            get_exportwert_ja_formfield = "Ja"
        End Function

        Public Shared Function get_exportwert_nein_formfield() As String
            get_exportwert_nein_formfield = "Nein"
        End Function

        ''' <summary>
        ''' Both "Nein" and "nein" are provided. States are compared exactly, so they select
        ''' different options.
        ''' </summary>
        Public Shared Function get_exportwert_nein_klein_formfield() As String
            get_exportwert_nein_klein_formfield = "nein"
        End Function

        ''' <summary>
        ''' "Auswahl1" and "0" are state names just like "Ja". They are written as text even though
        ''' one looks like a label and the other like a number.
        ''' </summary>
        Public Shared Function get_exportwert_nein_auswahl1_formfield() As String
            get_exportwert_nein_auswahl1_formfield = "Auswahl1"
        End Function

        Public Shared Function get_exportwert_nein_auswahl0_formfield() As String
            ' "0" is a String, so it is written as text, not as the number zero.
            get_exportwert_nein_auswahl0_formfield = "0"
        End Function

    End Class

    ''' <summary>
    ''' Receipt rows are "beleg", an appended part, then "_euro". Appending 3 gives beleg3_euro.
    ''' </summary>
    Public Class PBeakk_pkv
        Public Shared Function get_versicherungsnummer_formfield() As String
            ' All lower case; "Versicherungsnummer" with a capital V, used elsewhere, is a
            ' different name.
            get_versicherungsnummer_formfield = "versicherungsnummer"
        End Function

        Public Shared Function get_versicherungsnehmer_formfield() As String
            get_versicherungsnehmer_formfield = "Name_Mitglied"
        End Function

        Public Shared Function get_anschrift_formfield() As String
            get_anschrift_formfield = "Absenderadresse"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            get_antragsdatum_formfield = "Datum"
        End Function

        Public Shared Function get_Summe_formfield() As String
            ' "belege_summe" is complete; it is not built from the row prefix.
            get_Summe_formfield = "belege_summe"
        End Function

        Public Shared Function get_ort_datum_formfield() As String
            get_ort_datum_formfield = "Ort Datum"
        End Function

        Public Shared Function get_ort_datum2_formfield() As String
            ' "Ort Datum" and "Ort Datum_2" are two fields; the suffix is part of the name.
            get_ort_datum2_formfield = "Ort Datum_2"
        End Function

        Public Shared Function get_rechnungstabelle_prefix_formfield() As String
            ' Appending 12 and then get_rechnungstabelle_suffix_formfield gives "beleg12_euro".
            get_rechnungstabelle_prefix_formfield = "beleg"
        End Function

        Public Shared Function get_rechnungstabelle_suffix_formfield() As String
            get_rechnungstabelle_suffix_formfield = "_euro"
        End Function

        Public Shared Function get_antwort_ja_formfield() As String
            get_antwort_ja_formfield = "Ja"
        End Function

    End Class

    ''' <summary>
    ''' Uses the same "beleg", "_euro" and "belege_summe" literals as PBeakk_pkv. The other field
    ''' names differ from that class.
    ''' </summary>
    Public Class PBeakk_bh
        Public Shared Function get_Beihilfenummer_formfield() As String
            ' Lower-case "beihilfenummer"; the capitalised form elsewhere is another name.
            get_Beihilfenummer_formfield = "beihilfenummer"
        End Function

        Public Shared Function get_Beihilfeberechtigter_formfield() As String
            ' Ends in a space and "2"; the same ending appears in the address and date names.
            get_Beihilfeberechtigter_formfield = "beihilfeberechtigter 2"
        End Function

        Public Shared Function get_anschrift_formfield() As String
            get_anschrift_formfield = "absenderadresse 2"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            get_antragsdatum_formfield = "datum 2"
        End Function

        Public Shared Function get_Summe_formfield() As String
            get_Summe_formfield = "belege_summe"
        End Function

        Public Shared Function get_ort_datum2_formfield() As String
            ' Underscores join three words; a different name from "Ort Datum_2" in the class
            ' above.
            get_ort_datum2_formfield = "Beihilfeberechtigter_ort_datum"
        End Function

        Public Shared Function get_rechnungstabelle_prefix_formfield() As String
            get_rechnungstabelle_prefix_formfield = "beleg"
        End Function

        Public Shared Function get_rechnungstabelle_suffix_formfield() As String
            get_rechnungstabelle_suffix_formfield = "_euro"
        End Function

    End Class

    ''' <summary>
    ''' Each of its four literals also appears in at least one other class here. The copies are
    ''' independent.
    ''' </summary>
    Public Class NDS
        Public Shared Function get_personalnummer_formfield() As String
            get_personalnummer_formfield = "Personalnummer"
        End Function

        Public Shared Function get_Geburtsdatum_antragsteller_formfield() As String
            get_Geburtsdatum_antragsteller_formfield = "Geburtsdatum"
        End Function

        Public Shared Function get_name_vorname_antragsteller_formfield() As String
            get_name_vorname_antragsteller_formfield = "Name Vorname"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            get_antragsdatum_formfield = "Datum"
        End Function

    End Class

    ''' <summary>
    ''' Fixed label names. The three getters without _formfield are called exactly as declared.
    ''' </summary>
    Public Class Hessen_K
        Public Shared Function get_name_antragsteller_formfield() As String
            get_name_antragsteller_formfield = "Antragstellerin Name Vorname"
        End Function

        Public Shared Function get_Geburtsdatum_antragsteller_formfield() As String
            get_Geburtsdatum_antragsteller_formfield = "Geburtsdatum"
        End Function

        Public Shared Function get_personalnummer_formfield() As String
            get_personalnummer_formfield = "Personalnummer"
        End Function

        Public Shared Function get_dienststelle_formfield() As String
            ' "DienststellenNr" is one word with "Nr" run on.
            get_dienststelle_formfield = "DienststellenNr"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            ' No comma between the words, unlike "Datum, Unterschrift" in NW and Essen.
            get_antragsdatum_formfield = "Datum Unterschrift"
        End Function

        Public Shared Function get_gesamtbetrag_aufwendungen() As String
            ' The same "Gesamtsumme" text as Bundeswehr's total.
            get_gesamtbetrag_aufwendungen = "Gesamtsumme"
        End Function

        Public Shared Function get_anzahl_belege() As String
            get_anzahl_belege = "Anzahl der Belege"
        End Function

        Public Shared Function get_veraenderungen() As String
            ' The field name is a sentence that stops at "meinen". It must be matched exactly as
            ' written, not completed.
            get_veraenderungen = "Es haben sich gegenüber meinem letzten Beihilfeantrag keine Änderungen bei mir oder meinen"
        End Function

        Public Shared Function get_exportwert_ja_formfield() As String
            ' "On" is this form's state value; case matters.
            get_exportwert_ja_formfield = "On"
        End Function

    End Class

    ''' <summary>
    ''' Fixed names, mostly single words, plus one state value.
    ''' </summary>
    Public Class RP
        Public Shared Function get_nachname_antragsteller_formfield() As String
            get_nachname_antragsteller_formfield = "Name"
        End Function

        Public Shared Function get_vorname_antragsteller_formfield() As String
            get_vorname_antragsteller_formfield = "Vorname"
        End Function

        Public Shared Function get_Geburtsdatum_antragsteller_formfield() As String
            get_Geburtsdatum_antragsteller_formfield = "Geburtsdatum"
        End Function

        Public Shared Function get_strasse_antragsteller_formfield() As String
            get_strasse_antragsteller_formfield = "Straße"
        End Function

        Public Shared Function get_plz_ort_antragsteller_formfield() As String
            ' "PLZ / Ort" has a space on each side of the slash.
            get_plz_ort_antragsteller_formfield = "PLZ / Ort"
        End Function

        Public Shared Function get_personalnummer_formfield() As String
            ' "PNR" is in capitals.
            get_personalnummer_formfield = "PNR"
        End Function

        Public Shared Function get_aufwendungen_formfield() As String
            ' Lower-case k, then a capital. "kVorsorge" and "kPflege" differ only after it.
            get_aufwendungen_formfield = "kVorsorge"
        End Function

        Public Shared Function get_aufwendungen_pflege_formfield() As String
            get_aufwendungen_pflege_formfield = "kPflege"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            ' "Heute" is the whole name.
            get_antragsdatum_formfield = "Heute"
        End Function

        Public Shared Function get_gesamtbetrag_aufwendungen() As String
            ' Ends with "in EUR", with no dot or trailing space.
            get_gesamtbetrag_aufwendungen = "Gesamtbetrag der Aufwendungen in EUR"
        End Function

        Public Shared Function get_anzahl_belege() As String
            get_anzahl_belege = "Beleganzahl"
        End Function

        Public Shared Function get_exportwert_ja_formfield() As String
            get_exportwert_ja_formfield = "Ja"
        End Function

    End Class

    ''' <summary>
    ''' Field names begin with a three-digit number and a space. The row suffixes below begin with a
    ''' space, matching that pattern.
    ''' </summary>
    Public Class Berlin
        Public Shared Function get_nachname_antragsteller_formfield() As String
            ' "001 Name" starts with three digits and one space; the leading zeros must stay.
            get_nachname_antragsteller_formfield = "001 Name"
        End Function

        Public Shared Function get_vorname_antragsteller_formfield() As String
            get_vorname_antragsteller_formfield = "002 Vorname"
        End Function

        Public Shared Function get_Geburtsdatum_antragsteller_formfield() As String
            get_Geburtsdatum_antragsteller_formfield = "003 Geburtsdatum"
        End Function

        Public Shared Function get_personalnummer_formfield() As String
            ' Numbered 007, after the 006 address name and before 008 Datum.
            get_personalnummer_formfield = "007 Personalkennzeichen"
        End Function

        Public Shared Function get_dienststelle_formfield() As String
            get_dienststelle_formfield = "006 Dienst Wohnanschrift"
        End Function

        Public Shared Function get_gehaltskonto_formfield() As String
            ' "010 Konto"; its state value is "Gehaltskonto", not "Ja".
            get_gehaltskonto_formfield = "010 Konto"
        End Function

        Public Shared Function get_exportwert_gehaltskonto_formfield() As String
            ' "Gehaltskonto" is a state value for get_gehaltskonto_formfield, not a field name.
            get_exportwert_gehaltskonto_formfield = "Gehaltskonto"
        End Function

        Public Shared Function get_f4_nein_belege() As String
            ' Contains "ö".
            get_f4_nein_belege = "040 Behandlung durch Angehörigen"
        End Function

        Public Shared Function get_einverstaendniss_a_nein_belege() As String
            ' Four digits, 1001, rather than the three-digit pattern of the other names.
            get_einverstaendniss_a_nein_belege = "1001 Einverständnis KV"
        End Function

        Public Shared Function get_einverstaendniss_b_nein_belege() As String
            ' Differs from 1001 by its number and by the text after it.
            get_einverstaendniss_b_nein_belege = "1002 Einverständnis Behandler"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            get_antragsdatum_formfield = "008 Datum"
        End Function

        Public Shared Function get_startwert_formfield() As Integer
            ' The receipt row start value, as an Integer. Joined with get_beleg_suffix_formfield
            ' it gives "800 Belegnummer".
            get_startwert_formfield = 800
        End Function

        Public Shared Function get_beleg_suffix_formfield() As String
            ' Counting up from 800, 801 gives "801 Belegnummer". The leading space must stay.
            get_beleg_suffix_formfield = " Belegnummer"
        End Function

        Public Shared Function get_antragsteller_suffix_formfield() As String
            ' 800 & this gives "800 Aufwendungen für". The "ü" must survive the encoding.
            get_antragsteller_suffix_formfield = " Aufwendungen für"
        End Function

        Public Shared Function get_rechnungsdatum_suffix_formfield() As String
            get_rechnungsdatum_suffix_formfield = " Rechnungsdatum"
        End Function

        Public Shared Function get_leistungsart_suffix_formfield() As String
            ' 800 & this gives "800 Aufwendungsart".
            get_leistungsart_suffix_formfield = " Aufwendungsart"
        End Function

        Public Shared Function get_betrag_suffix_formfield() As String
            get_betrag_suffix_formfield = " Rechnungsbetrag"
        End Function

        Public Shared Function get_kostenerstattung_suffix_formfield() As String
            ' 800 & this gives "800 Kostenerstattung Betrag".
            get_kostenerstattung_suffix_formfield = " Kostenerstattung Betrag"
        End Function

        Public Shared Function get_summe_formfield() As String
            ' Written in full; it is not built from the start value.
            get_summe_formfield = "905 Summe"
        End Function

        Public Shared Function get_exportwert_ja_formfield() As String
            ' "Ja" is capitalised and get_exportwert_nein_formfield's "nein" is not. Both must
            ' stay as written.
            get_exportwert_ja_formfield = "Ja"
        End Function

        Public Shared Function get_exportwert_nein_formfield() As String
            get_exportwert_nein_formfield = "nein"
        End Function

    End Class

    ''' <summary>
    ''' Short lower-case names and two-digit groups joined by underscores. The leading zeros in
    ''' "01", "02" and the others belong to the names.
    ''' </summary>
    Public Class Hamburg
        Public Shared Function get_name_antragsteller_formfield() As String
            ' Lower-case "name"; "Name" would be a different field.
            get_name_antragsteller_formfield = "name"
        End Function

        Public Shared Function get_Geburtsdatum_antragsteller_formfield() As String
            get_Geburtsdatum_antragsteller_formfield = "gebdat"
        End Function

        Public Shared Function get_personalnummer_formfield() As String
            get_personalnummer_formfield = "personalnummer"
        End Function

        Public Shared Function get_firmennummer_formfield() As String
            get_firmennummer_formfield = "firma"
        End Function

        Public Shared Function get_vertragsnummer_formfield() As String
            get_vertragsnummer_formfield = "vertragsnummer"
        End Function

        Public Shared Function get_ergaenzungsblatt_formfield() As String
            ' "00_00_rb" ends in "_rb" like the question names.
            get_ergaenzungsblatt_formfield = "00_00_rb"
        End Function

        Public Shared Function get_gesamtsumme_formfield() As String
            ' "01_01_tx" and "01_02_tx" both end in "_tx"; only the middle group differs.
            get_gesamtsumme_formfield = "01_01_tx"
        End Function

        Public Shared Function get_anzahl_belege_formfield() As String
            get_anzahl_belege_formfield = "01_02_tx"
        End Function

        Public Shared Function get_dienststelle_formfield() As String
            get_dienststelle_formfield = "006 Dienst Wohnanschrift"
        End Function

        Public Shared Function get_f2_formfield() As String
            ' "02_01_rb"; the question names keep a two-digit group after the first.
            get_f2_formfield = "02_01_rb"
        End Function

        Public Shared Function get_f5_formfield() As String
            get_f5_formfield = "05_01_rb"
        End Function

        Public Shared Function get_f5_1_formfield() As String
            ' "05_01_rb" and "05_02_rb" share the first group.
            get_f5_1_formfield = "05_02_rb"
        End Function

        Public Shared Function get_f6_formfield() As String
            get_f6_formfield = "06_01_rb"
        End Function

        Public Shared Function get_f7_formfield() As String
            get_f7_formfield = "07_01_rb"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            ' Lower case with underscores.
            get_antragsdatum_formfield = "datum_heute_l"
        End Function

        Public Shared Function get_exportwert_0_formfield() As String
            ' The states "0" and "1" are strings, written as text.
            get_exportwert_0_formfield = "0"
        End Function

        Public Shared Function get_exportwert_1_formfield() As String
            get_exportwert_1_formfield = "1"
        End Function

    End Class

    ''' <summary>
    ''' Six fixed names, one of them a generic numbered name.
    ''' </summary>
    Public Class SH_kurz 'Schleswig-Holstein
        Public Shared Function get_name_antragsteller_formfield() As String
            get_name_antragsteller_formfield = "Name Vorname Berechtigter"
        End Function

        Public Shared Function get_Geburtsdatum_antragsteller_formfield() As String
            ' A generic numbered name among label names.
            get_Geburtsdatum_antragsteller_formfield = "Text6"
        End Function

        Public Shared Function get_personalnummer_formfield() As String
            get_personalnummer_formfield = "Personalnummer"
        End Function

        Public Shared Function get_belegzahl_formfield() As String
            ' No dots in "zB"; the long text is one name.
            get_belegzahl_formfield = "Anzahl der Belege zB Rechnungen Arzneimittelverordnungen"
        End Function

        Public Shared Function get_summe_aufwendungen_formfield() As String
            get_summe_aufwendungen_formfield = "Gesamtsumme der Aufwendungen in Euro"
        End Function

        Public Shared Function get_ort_datum_formfield() As String
            get_ort_datum_formfield = "Ort Datum"
        End Function

    End Class

    ''' <summary>
    ''' Six short names; four are words and two are the generic Text3 and Text4.
    ''' </summary>
    Public Class RUB
        Public Shared Function get_name_antragsteller_formfield() As String
            get_name_antragsteller_formfield = "Name"
        End Function

        Public Shared Function get_dienststelle_formfield() As String
            get_dienststelle_formfield = "Dienststelle"
        End Function

        Public Shared Function get_Geburtsdatum_antragsteller_formfield() As String
            ' "Geb" is the whole name.
            get_Geburtsdatum_antragsteller_formfield = "Geb"
        End Function

        Public Shared Function get_personalnummer_formfield() As String
            get_personalnummer_formfield = "Nr"
        End Function

        Public Shared Function get_gesamtaufwendung_formfield() As String
            ' Text3 and Text4 also appear in other classes for other fields.
            get_gesamtaufwendung_formfield = "Text3"
        End Function

        Public Shared Function get_Anzahl_Belege_formfield() As String
            get_Anzahl_Belege_formfield = "Text4"
        End Function

    End Class

    ''' <summary>
    ''' Row fields form a nested tree: each "teil" getter is the previous name with one more level
    ''' appended.
    ''' </summary>
    Public Class RBK 'Reha-Maßnahme Bund oder Länder
        Public Shared Function get_name_antragsteller_formfield() As String
            ' The personal names are Text3 to Text8 without Text7, then Text20 and Text21. There
            ' is no rule to compute them.
            get_name_antragsteller_formfield = "Text3"
        End Function

        Public Shared Function get_Geburtsdatum_antragsteller_formfield() As String
            get_Geburtsdatum_antragsteller_formfield = "Text4"
        End Function

        Public Shared Function get_Anschrift_formfield() As String
            get_Anschrift_formfield = "Text5"
        End Function

        Public Shared Function get_dienststelle_formfield() As String
            get_dienststelle_formfield = "Text6"
        End Function

        Public Shared Function get_amtsbezeichnung_formfield() As String
            get_amtsbezeichnung_formfield = "Text8"
        End Function

        Public Shared Function get_name_ehegatte_formfield() As String
            get_name_ehegatte_formfield = "Text20"
        End Function

        Public Shared Function get_geburtsdatum_ehegatte_formfield() As String
            get_geburtsdatum_ehegatte_formfield = "Text21"
        End Function

        Public Shared Function get_Kindname_formfield() As String
            ' The trailing dot makes "Text27" a parent. Anything appended names a child field. The
            ' same applies to Text28 and Text29.
            get_Kindname_formfield = "Text27."
        End Function

        Public Shared Function get_Kindgeburtsdatum_formfield() As String
            ' "Text28." with 1 appended gives Text28.1.
            get_Kindgeburtsdatum_formfield = "Text28."
        End Function

        Public Shared Function get_Kindergeld_formfield() As String
            get_Kindergeld_formfield = "Text29."
        End Function

        Public Shared Function get_ort_datum_formfield() As String
            ' Text59, Text60 and Text61 are three separate complete names.
            get_ort_datum_formfield = "Text59" ' datum 9.6.22
        End Function

        Public Shared Function get_name_antragsteller_s2_formfield() As String
            get_name_antragsteller_s2_formfield = "Text60"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            get_antragsdatum_formfield = "Text61"
        End Function

        Public Shared Function get_belegnr_formfield() As String
            ' teil1 is this name followed by "6.", teil2 is teil1 followed by "7.", and teil3 is
            ' teil2 followed by "6.". Each is a deeper child of the one before, so the four
            ' prefixes address separate levels of the same field.
            get_belegnr_formfield = "Text45.0." ' 09.06.2022
        End Function

        Public Shared Function get_belegnr_teil1_formfield() As String
            ' Appending 1 gives Text45.0.6.1.
            get_belegnr_teil1_formfield = "Text45.0.6."
        End Function

        Public Shared Function get_belegnr_teil2_formfield() As String
            ' Appending 1 gives Text45.0.6.7.1.
            get_belegnr_teil2_formfield = "Text45.0.6.7."
        End Function

        Public Shared Function get_belegnr_teil3_formfield() As String
            ' Appending 1 gives Text45.0.6.7.6.1.
            get_belegnr_teil3_formfield = "Text45.0.6.7.6."
        End Function

        Public Shared Function get_rechnungsdatum_formfield() As String
            ' Same four-level layout as the Text45 receipt fields above.
            get_rechnungsdatum_formfield = "Text46.0." ' 09.06.2022
        End Function

        Public Shared Function get_rechnungsdatum_teil1_formfield() As String
            ' Appending 2 gives Text46.0.6.2.
            get_rechnungsdatum_teil1_formfield = "Text46.0.6."
        End Function

        Public Shared Function get_rechnungsdatum_teil2_formfield() As String
            get_rechnungsdatum_teil2_formfield = "Text46.0.6.7."
        End Function

        Public Shared Function get_rechnungsdatum_teil3_formfield() As String
            get_rechnungsdatum_teil3_formfield = "Text46.0.6.7.6."
        End Function

        Public Shared Function get_patient_formfield() As String
            ' Same four-level layout as the Text45 receipt fields.
            get_patient_formfield = "Text47.0." ' 09.06.2022
        End Function

        Public Shared Function get_patient_teil1_formfield() As String
            ' Appending 2 gives Text47.0.6.2.
            get_patient_teil1_formfield = "Text47.0.6."
        End Function

        Public Shared Function get_patient_teil2_formfield() As String
            get_patient_teil2_formfield = "Text47.0.6.7."
        End Function

        Public Shared Function get_patient_teil3_formfield() As String
            get_patient_teil3_formfield = "Text47.0.6.7.6."
        End Function

        Public Shared Function get_leistungsart_formfield() As String
            ' Same four-level layout as the Text45 receipt fields.
            get_leistungsart_formfield = "Text48.0." ' 09.06.2022
        End Function

        Public Shared Function get_leistungsart_teil1_formfield() As String
            ' Appending 3 gives Text48.0.6.3.
            get_leistungsart_teil1_formfield = "Text48.0.6."
        End Function

        Public Shared Function get_leistungsart_teil2_formfield() As String
            get_leistungsart_teil2_formfield = "Text48.0.6.7."
        End Function

        Public Shared Function get_leistungsart_teil3_formfield() As String
            get_leistungsart_teil3_formfield = "Text48.0.6.7.6."
        End Function

        Public Shared Function get_rechnungsbetrag_formfield() As String
            ' "Rechnung" and "Leistung" have no dot, so anything appended extends the name at the
            ' same level.
            get_rechnungsbetrag_formfield = "Rechnung"
        End Function

        Public Shared Function get_beihilfesatz_formfield() As String
            get_beihilfesatz_formfield = "Leistung"
        End Function

        Public Shared Function get_summe_rechnung_formfield() As String
            ' "SummeRechnung" and "SummeLeistung" join the words with no space.
            get_summe_rechnung_formfield = "SummeRechnung"
        End Function

        Public Shared Function get_summe_leistung_formfield() As String
            get_summe_leistung_formfield = "SummeLeistung"
        End Function

        Public Shared Function get_startwert1bis4_formfield() As Integer
            ' Both start values are 0, even though the getter names differ.
            get_startwert1bis4_formfield = 0
        End Function

        Public Shared Function get_startwert4bis4_formfield() As Integer
            ' An Integer 0. Appended to a dotted prefix it becomes the last level, so "Text45.0."
            ' & 0 gives Text45.0.0.
            get_startwert4bis4_formfield = 0
        End Function

    End Class

    ''' <summary>
    ''' Names are dotted paths under BHV51K. Row prefixes end with a dot so that the appended index
    ''' becomes the last level. With start value 0 the first applicant receipt is
    ''' BHV51K.ANTRAG.BELEG.0, the same ".0" ending the sum fields use.
    ''' </summary>
    Public Class BAV 'Ehem. ATB
        Public Shared Function get_name_antragsteller_formfield() As String
            ' Four levels under BHV51K.ALLGEMEIN; the last part ".0" is a child index.
            get_name_antragsteller_formfield = "BHV51K.ALLGEMEIN.NAME.0"
        End Function

        Public Shared Function get_anschrift_formfield() As String
            get_anschrift_formfield = "BHV51K.ALLGEMEIN.ANSCHRIFT.0"
        End Function

        Public Shared Function get_dienststelle_formfield() As String
            ' ANSCHRIFT.1 is the sibling of ANSCHRIFT.0 from get_anschrift_formfield; the two
            ' differ only in the last part.
            get_dienststelle_formfield = "BHV51K.ALLGEMEIN.ANSCHRIFT.1"
        End Function

        Public Shared Function get_Geburtsdatum_antragsteller_formfield() As String
            get_Geburtsdatum_antragsteller_formfield = "BHV51K.ALLGEMEIN.GEB.0"
        End Function

        Public Shared Function get_personalnummer_prefix_formfield() As String
            ' The prefix/suffix pair are two complete field names, the children 0 and 1 of
            ' BHV51K.ALLGEMEIN.NR. Neither ends with a separator.
            get_personalnummer_prefix_formfield = "BHV51K.ALLGEMEIN.NR.0"
        End Function

        Public Shared Function get_personalnummer_suffix_formfield() As String
            get_personalnummer_suffix_formfield = "BHV51K.ALLGEMEIN.NR.1"
        End Function

        Public Shared Function get_f1to9_formfield() As String
            ' BHV51K.1.K.0, BHV51K.11.K.0 and BHV51K.12.K.0 differ in the second level only.
            get_f1to9_formfield = "BHV51K.1.K.0"
        End Function

        Public Shared Function get_f10_formfield() As String
            get_f10_formfield = "BHV51K.11.K.0"
        End Function

        Public Shared Function get_f11_formfield() As String
            get_f11_formfield = "BHV51K.12.K.0"
        End Function

        Public Shared Function get_gehaltskonto_formfield() As String
            ' BHV51K.12.K.1 is the sibling of get_f11_formfield's BHV51K.12.K.0.
            get_gehaltskonto_formfield = "BHV51K.12.K.1"
        End Function

        Public Shared Function get_ort_datum_formfield() As String
            ' No index level at the end, unlike the other BHV51K names.
            get_ort_datum_formfield = "BHV51K.ERKLAERUNG.DATUM"
        End Function

        Public Shared Function get_beleg_antragsteller_formfield() As String
            ' Appending 2 gives BHV51K.ANTRAG.BELEG.2.
            get_beleg_antragsteller_formfield = "BHV51K.ANTRAG.BELEG."
        End Function

        Public Shared Function get_rechnungsdatum_antragsteller_formfield() As String
            ' Appending 0 gives BHV51K.ANTRAG.DATUM.0.
            get_rechnungsdatum_antragsteller_formfield = "BHV51K.ANTRAG.DATUM."
        End Function

        Public Shared Function get_leistungsart_antragsteller_formfield() As String
            get_leistungsart_antragsteller_formfield = "BHV51K.ANTRAG.ART."
        End Function

        Public Shared Function get_rechnungsbetrag_antragsteller_formfield() As String
            get_rechnungsbetrag_antragsteller_formfield = "BHV51K.ANTRAG.BETRAG."
        End Function

        Public Shared Function get_summe_antragsteller_formfield() As String
            ' The sum is the fixed child 0 under ANTRAG.SUMME, not built from a row prefix.
            get_summe_antragsteller_formfield = "BHV51K.ANTRAG.SUMME.0"
        End Function

        Public Shared Function get_beleg_ehegatte_formfield() As String
            ' Same layout as the applicant rows with GATTE in place of ANTRAG; appending 1 gives
            ' BHV51K.GATTE.BELEG.1.
            get_beleg_ehegatte_formfield = "BHV51K.GATTE.BELEG."
        End Function

        Public Shared Function get_rechnungsdatum_ehegatte_formfield() As String
            get_rechnungsdatum_ehegatte_formfield = "BHV51K.GATTE.DATUM."
        End Function

        Public Shared Function get_leistungsart_ehegatte_formfield() As String
            get_leistungsart_ehegatte_formfield = "BHV51K.GATTE.ART."
        End Function

        Public Shared Function get_rechnungsbetrag_ehegatte_formfield() As String
            get_rechnungsbetrag_ehegatte_formfield = "BHV51K.GATTE.BETRAG."
        End Function

        Public Shared Function get_summe_ehegatte_formfield() As String
            get_summe_ehegatte_formfield = "BHV51K.GATTE.SUMME.0"
        End Function

        Public Shared Function get_beleg_kind_formfield() As String
            ' Same layout with KIND; appending 1 gives BHV51K.KIND.BELEG.1.
            get_beleg_kind_formfield = "BHV51K.KIND.BELEG."
        End Function

        Public Shared Function get_rechnungsdatum_kind_formfield() As String
            get_rechnungsdatum_kind_formfield = "BHV51K.KIND.DATUM."
        End Function

        Public Shared Function get_leistungsart_kind_formfield() As String
            get_leistungsart_kind_formfield = "BHV51K.KIND.ART."
        End Function

        Public Shared Function get_rechnungsbetrag_kind_formfield() As String
            get_rechnungsbetrag_kind_formfield = "BHV51K.KIND.BETRAG."
        End Function

        Public Shared Function get_summe_kind_formfield() As String
            get_summe_kind_formfield = "BHV51K.KIND.SUMME.0"
        End Function

        Public Shared Function get_kindname_formfield() As String
            ' Appending 0 gives BHV51K.KIND.NAME.0.
            get_kindname_formfield = "BHV51K.KIND.NAME."
        End Function

        Public Shared Function get_startwert_formfield() As Integer
            ' One start value serves all the row prefixes in this class.
            get_startwert_formfield = 0
        End Function

        Public Shared Function get_exportwert_nein_formfield() As String
            ' Here "1" is the state for no. Central uses "2" for no, so numeric states cannot be
            ' carried from one class to another.
            get_exportwert_nein_formfield = "1"
        End Function

    End Class

    ''' <summary>
    ''' Personal fields use this form's "Textfeld n" names, while the row and sum prefixes are the
    ''' same BHV51K strings as in BAV. Each class keeps its own copy.
    ''' </summary>
    Public Class BAV_muenster_neu
        Public Shared Function get_name_antragsteller_formfield() As String
            ' One space between "Textfeld" and the number.
            get_name_antragsteller_formfield = "Textfeld 1"
        End Function

        Public Shared Function get_dienststelle_formfield() As String
            get_dienststelle_formfield = "Textfeld 7"
        End Function

        Public Shared Function get_Geburtsdatum_antragsteller_formfield() As String
            get_Geburtsdatum_antragsteller_formfield = "Textfeld 2"
        End Function

        Public Shared Function get_personalnummer_prefix_formfield() As String
            ' "Textfeld 3" and "Textfeld 4" are two complete names.
            get_personalnummer_prefix_formfield = "Textfeld 3"
        End Function

        Public Shared Function get_personalnummer_suffix_formfield() As String
            get_personalnummer_suffix_formfield = "Textfeld 4"
        End Function

        Public Shared Function get_f1to9_formfield() As String
            ' The dot after "Kontrollk" is a level separator when the string is read as a
            ' qualified name.
            get_f1to9_formfield = "Kontrollk. 4"
        End Function

        Public Shared Function get_f10_formfield() As String
            get_f10_formfield = "Option 32"
        End Function

        Public Shared Function get_ort_datum_formfield() As String
            get_ort_datum_formfield = "Textfeld 177"
        End Function

        Public Shared Function get_beleg_antragsteller_formfield() As String
            ' The same BHV51K row prefix as BAV; appending 0 gives BHV51K.ANTRAG.BELEG.0.
            get_beleg_antragsteller_formfield = "BHV51K.ANTRAG.BELEG."
        End Function

        Public Shared Function get_S2_Antragsdatum_formfield() As String
            get_S2_Antragsdatum_formfield = "Textfeld 286"
        End Function

        Public Shared Function get_S2_Antragsteller_formfield() As String
            get_S2_Antragsteller_formfield = "Textfeld 287"
        End Function

        Public Shared Function get_S2_personalnummer_prefix_formfield() As String
            ' Prefix "Textfeld 289" and suffix "Textfeld 288": the prefix has the higher number.
            get_S2_personalnummer_prefix_formfield = "Textfeld 289"
        End Function

        Public Shared Function get_S2_personalnummer_suffix_formfield() As String
            get_S2_personalnummer_suffix_formfield = "Textfeld 288"
        End Function

        Public Shared Function get_rechnungsdatum_antragsteller_formfield() As String
            get_rechnungsdatum_antragsteller_formfield = "BHV51K.ANTRAG.DATUM."
        End Function

        Public Shared Function get_leistungsart_antragsteller_formfield() As String
            get_leistungsart_antragsteller_formfield = "BHV51K.ANTRAG.ART."
        End Function

        Public Shared Function get_rechnungsbetrag_antragsteller_formfield() As String
            get_rechnungsbetrag_antragsteller_formfield = "BHV51K.ANTRAG.BETRAG."
        End Function

        Public Shared Function get_summe_antragsteller_formfield() As String
            get_summe_antragsteller_formfield = "BHV51K.ANTRAG.SUMME.0"
        End Function

        Public Shared Function get_beleg_ehegatte_formfield() As String
            get_beleg_ehegatte_formfield = "BHV51K.GATTE.BELEG."
        End Function

        Public Shared Function get_rechnungsdatum_ehegatte_formfield() As String
            get_rechnungsdatum_ehegatte_formfield = "BHV51K.GATTE.DATUM."
        End Function

        Public Shared Function get_leistungsart_ehegatte_formfield() As String
            get_leistungsart_ehegatte_formfield = "BHV51K.GATTE.ART."
        End Function

        Public Shared Function get_rechnungsbetrag_ehegatte_formfield() As String
            get_rechnungsbetrag_ehegatte_formfield = "BHV51K.GATTE.BETRAG."
        End Function

        Public Shared Function get_summe_ehegatte_formfield() As String
            get_summe_ehegatte_formfield = "BHV51K.GATTE.SUMME.0"
        End Function

        Public Shared Function get_beleg_kind_formfield() As String
            get_beleg_kind_formfield = "BHV51K.KIND.BELEG."
        End Function

        Public Shared Function get_rechnungsdatum_kind_formfield() As String
            get_rechnungsdatum_kind_formfield = "BHV51K.KIND.DATUM."
        End Function

        Public Shared Function get_leistungsart_kind_formfield() As String
            get_leistungsart_kind_formfield = "BHV51K.KIND.ART."
        End Function

        Public Shared Function get_rechnungsbetrag_kind_formfield() As String
            get_rechnungsbetrag_kind_formfield = "BHV51K.KIND.BETRAG."
        End Function

        Public Shared Function get_summe_kind_formfield() As String
            get_summe_kind_formfield = "BHV51K.KIND.SUMME.0"
        End Function

        Public Shared Function get_kindname_formfield() As String
            get_kindname_formfield = "BHV51K.KIND.NAME."
        End Function

        Public Shared Function get_startwert_formfield() As Integer
            get_startwert_formfield = 0
        End Function

        Public Shared Function get_exportwert_nein_formfield() As String
            ' "1" as text, the same state string as BAV's.
            get_exportwert_nein_formfield = "1"
        End Function

    End Class

    ''' <summary>
    ''' Fixed label names, several of them long descriptive texts.
    ''' </summary>
    Public Class KVMV
        Public Shared Function get_Aktiver_formfield() As String
            ' "Aktiv" is a complete name; no state getter is given in this class.
            get_Aktiver_formfield = "Aktiv"
        End Function

        Public Shared Function get_name_antragsteller_formfield() As String
            get_name_antragsteller_formfield = "Name"
        End Function

        Public Shared Function get_vorname_antragsteller_formfield() As String
            get_vorname_antragsteller_formfield = "Vorname"
        End Function

        Public Shared Function get_strasse_antragsteller_formfield() As String
            get_strasse_antragsteller_formfield = "Straße"
        End Function

        Public Shared Function get_ort_antragsteller_formfield() As String
            get_ort_antragsteller_formfield = "Wohnort"
        End Function

        Public Shared Function get_Geburtsdatum_antragsteller_formfield() As String
            get_Geburtsdatum_antragsteller_formfield = "Geburtsdatum"
        End Function

        Public Shared Function get_Personalnummer_formfield() As String
            get_Personalnummer_formfield = "Personal-Nr"
        End Function

        Public Shared Function get_IBAN_formfield() As String
            get_IBAN_formfield = "IBAN"
        End Function

        Public Shared Function get_dienststelle_formfield() As String
            ' No dot after "bzw"; the whole text is one name.
            get_dienststelle_formfield = "Dienststelle bzw ehemalige Dienststelle"
        End Function

        Public Shared Function get_Erkrankter_formfield() As String
            ' A long label with letters run into words. It must be copied exactly.
            get_Erkrankter_formfield = "Bezeichnung derdes Erkrankten AAntragstellerin EEhegattein Leingetr Lebenspartnerin bei KKindern Vornamen"
        End Function

        Public Shared Function get_Rechnungsdatum_formfield() As String
            get_Rechnungsdatum_formfield = "Datum der Rechnung Kaufdatum der Arznei"
        End Function

        Public Shared Function get_Aufwendung_formfield() As String
            ' Contains "ä" and "ß" as well as run-together words; copy it exactly.
            get_Aufwendung_formfield = "Art der Aufwendungen zB ärztlzahnärztl Behandlung Arzneimittel Hilfsmittel Krankenhausbehandlungen Reha Maßnahmen"
        End Function

        Public Shared Function get_Rechnungsbetrag_formfield() As String
            get_Rechnungsbetrag_formfield = "Rechnungsbetrag in EUR"
        End Function

        Public Shared Function get_ort_Datum_formfield() As String
            ' "Datum, Ort" in this order; "Ort, Datum" is another name.
            get_ort_Datum_formfield = "Datum, Ort"
        End Function

    End Class

    ''' <summary>
    ''' Names use "f." paths. Row prefixes end with a dot so that the appended index forms the last
    ''' level.
    ''' </summary>
    Public Class BPol

        Public Shared Function get_S1_hohe_aufwendungen_formfield() As String
            ' Three levels: f, aufwendungen and 1.
            get_S1_hohe_aufwendungen_formfield = "f.aufwendungen.1"
        End Function

        Public Shared Function get_S1_hohe_aufwendungen_checkbox_formfield() As String
            ' Child 1 of f.kk; get_S1_f14_formfield is child 2 of the same parent.
            get_S1_hohe_aufwendungen_checkbox_formfield = "f.kk.1"
        End Function

        Public Shared Function get_S1_hohe_aufwendungen_exportwert_formfield() As String
            ' A state value that contains a space.
            get_S1_hohe_aufwendungen_exportwert_formfield = "hohe Aufwendungen"
        End Function

        Public Shared Function get_S1_amtsbezeichnung_formfield() As String
            get_S1_amtsbezeichnung_formfield = "f.amtsbezk.1"
        End Function

        Public Shared Function get_S1_Geburtsdatum_formfield() As String
            get_S1_Geburtsdatum_formfield = "f.gebdat.1"
        End Function

        Public Shared Function get_S1_Behoerde_formfield() As String
            get_S1_Behoerde_formfield = "f.dienststelle.1"
        End Function

        Public Shared Function get_S1_Behoerdenkennziffer_formfield() As String
            ' "f.persnr.1" and get_Personalnummer_s1_formfield's "f.persnr.2" are the two children
            ' of "f.persnr", the name get_Personalnummer_formfield returns.
            get_S1_Behoerdenkennziffer_formfield = "f.persnr.1"
        End Function

        Public Shared Function get_Personalnummer_s1_formfield() As String
            get_Personalnummer_s1_formfield = "f.persnr.2"
        End Function

        Public Shared Function get_S1_f1_f13_formfield() As String
            ' An underscore, not a dot, so "kk_angaben" is a sibling of "kk" under "f".
            get_S1_f1_f13_formfield = "f.kk_angaben"
        End Function

        Public Shared Function get_S1_f14_formfield() As String
            get_S1_f14_formfield = "f.kk.2"
        End Function

        Public Shared Function get_S1_f15_formfield() As String
            ' "f.kk.308" and get_S1_f15_konto_formfield's "f.kk.38" differ in one digit and name
            ' different fields.
            get_S1_f15_formfield = "f.kk.308"
        End Function

        Public Shared Function get_S1_f15_konto_formfield() As String
            get_S1_f15_konto_formfield = "f.kk.38"
        End Function

        Public Shared Function get_Datum_formfield() As String
            get_Datum_formfield = "f.datum.5"
        End Function

        Public Shared Function get_Ort_formfield() As String
            get_Ort_formfield = "f.ort.1"
        End Function

        Public Shared Function get_Antragsdatum_formfield() As String
            ' "f.vom.2" is child 2 under f.vom.
            get_Antragsdatum_formfield = "f.vom.2"
        End Function

        Public Shared Function get_Name_Vorname_formfield() As String
            get_Name_Vorname_formfield = "f.name.1"
        End Function

        Public Shared Function get_Personalnummer_formfield() As String
            ' Has no index; it is the parent of f.persnr.1 and f.persnr.2.
            get_Personalnummer_formfield = "f.persnr"
        End Function

        Public Shared Function get_Beleg_formfield() As String
            get_Beleg_formfield = "f.beleg."
        End Function

        Public Shared Function get_Rechnungsdatum_formfield() As String
            ' Appending 1 gives f.datum.1.
            get_Rechnungsdatum_formfield = "f.datum."
        End Function

        Public Shared Function get_Leistungsart_formfield() As String
            get_Leistungsart_formfield = "f.leistung."
        End Function

        Public Shared Function get_Rechnungsbetrag_formfield() As String
            ' Appending 23 gives f.betrag.23, the first spouse row.
            get_Rechnungsbetrag_formfield = "f.betrag."
        End Function

        Public Shared Function get_Startwert_Antragsteller_formfield() As Integer
            ' The start values 1, 23 and 45 lie 22 apart. Joined with get_Beleg_formfield, the
            ' first applicant receipt is f.beleg.1 and the first spouse receipt is f.beleg.23.
            get_Startwert_Antragsteller_formfield = 1
        End Function

        Public Shared Function get_Startwert_Ehegatte_formfield() As Integer
            ' 23 is 1 + 22; appended to get_Leistungsart_formfield it gives f.leistung.23.
            get_Startwert_Ehegatte_formfield = 23
        End Function

        Public Shared Function get_Startwert_Kind_formfield() As Integer
            ' 45 is 23 + 22; appended to get_Beleg_formfield it gives f.beleg.45.
            get_Startwert_Kind_formfield = 45
        End Function

        Public Shared Function get_Kindname_formfield() As String
            ' With get_Kindname_startwert_formfield, the first child name is f.kind.1.
            get_Kindname_formfield = "f.kind."
        End Function

        Public Shared Function get_Kindname_startwert_formfield() As Integer
            get_Kindname_startwert_formfield = 1
        End Function

        Public Shared Function get_SGesamtaufwendungen_formfield() As String
            ' No "f." prefix, so it is a top-level name, separate from f.aufwendungen.1.
            get_SGesamtaufwendungen_formfield = "aufwendungen"
        End Function

        Public Shared Function get_Exportwert_ja_formfield() As String
            ' This form uses text states ("ja", "nein") for some fields and digit states for
            ' others. For the digit fields "2" means yes and "1" means no.
            get_Exportwert_ja_formfield = "ja"
        End Function

        Public Shared Function get_Exportwert_nein_formfield() As String
            ' Lower-case "nein"; "Nein" would be another state.
            get_Exportwert_nein_formfield = "nein"
        End Function

        Public Shared Function get_Exportwert_ja_num_formfield() As String
            ' The digit state for yes is "2", the reverse of the order of the text pair above.
            get_Exportwert_ja_num_formfield = "2"
        End Function

        Public Shared Function get_Exportwert_nein_num_formfield() As String
            get_Exportwert_nein_num_formfield = "1"
        End Function

    End Class

    ''' <summary>
    ''' Six fixed names, one with a trailing underscore.
    ''' </summary>
    Public Class kvw
        Public Shared Function get_personalnummer_formfield() As String
            ' The trailing underscore is part of the field name.
            get_personalnummer_formfield = "BeihilfeNummerRow1_"
        End Function

        Public Shared Function get_name_antragsteller_formfield() As String
            get_name_antragsteller_formfield = "Antragsteller"
        End Function

        Public Shared Function get_Geburtsdatum_formfield() As String
            get_Geburtsdatum_formfield = "Geburtsdatum"
        End Function

        Public Shared Function get_Antragsdatum_formfield() As String
            get_Antragsdatum_formfield = "Datum, Unterschrift"
        End Function

        Public Shared Function get_Beleg_formfield() As String
            ' "Anzahl Belege" without "der"; "Anzahl der Belege" used elsewhere is another name.
            get_Beleg_formfield = "Anzahl Belege"
        End Function

        Public Shared Function get_Gesamtbetrag_formfield() As String
            ' No trailing space; KVSA's "Gesamtbetrag " with a space is a different name.
            get_Gesamtbetrag_formfield = "Gesamtbetrag"
        End Function


    End Class

    ''' <summary>
    ''' Row names carry spaces from Space(1). Space(1) &amp; "ambulant" &amp; Space(1) gives "
    ''' ambulant ", with one space on each side of the word.
    ''' </summary>
    Public Class Universa
        Public Shared Function get_versicherungsnehmer_vorname_formfield() As String
            get_versicherungsnehmer_vorname_formfield = "VN Vorname"
        End Function

        Public Shared Function get_versicherungsnehmer_nachname_formfield() As String
            get_versicherungsnehmer_nachname_formfield = "VN Zuname"
        End Function

        Public Shared Function get_versicherungsnummer_formfield() As String
            get_versicherungsnummer_formfield = "Versicherungsnummer"
        End Function

        Public Shared Function get_vornamen_formfield() As String
            ' Appending 1 gives "Vorname VP 1".
            get_vornamen_formfield = "Vorname VP" & Space(1)
        End Function

        Public Shared Function get_geburtsdatum_formfield() As String
            ' Appending 2 gives "Geburtsdatum VP 2".
            get_geburtsdatum_formfield = "Geburtsdatum VP" & Space(1)
        End Function

        Public Shared Function get_Kostenart_ambulant_formfield() As String
            get_Kostenart_ambulant_formfield = Space(1) & "ambulant" & Space(1)
        End Function

        Public Shared Function get_Kostenart_stationaer_formfield() As String
            ' "ä" inside; with the spaces the text is " stationär ".
            get_Kostenart_stationaer_formfield = Space(1) & "stationär" & Space(1)
        End Function

        Public Shared Function get_Kostenart_zahn_formfield() As String
            get_Kostenart_zahn_formfield = Space(1) & "zahn" & Space(1)
        End Function

        Public Shared Function get_Kostenart_sonstiges_formfield() As String
            get_Kostenart_sonstiges_formfield = Space(1) & "sonstiges" & Space(1)
        End Function

        Public Shared Function get_Summen_formfield() As String
            ' Lower case with a trailing space; appending 1 gives "summe leistungen 1".
            get_Summen_formfield = "summe leistungen" & Space(1)
        End Function

        Public Shared Function get_Gesamtsummen_formfield() As String
            ' No trailing space, so it is a complete name.
            get_Gesamtsummen_formfield = "gesamtsumme aller belege"
        End Function

        Public Shared Function get_ort_formfield() As String
            ' Lower-case "ort seite 1" and "datum seite 1"; the 1 is part of each name.
            get_ort_formfield = "ort seite 1"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            get_antragsdatum_formfield = "datum seite 1"
        End Function

    End Class

    ''' <summary>
    ''' Table fields are assembled from "Tabelle/Spalte ", "/Feld " and suffixes that begin with ":
    ''' ". The slashes and colons are part of the names.
    ''' </summary>
    Public Class DBK
        Public Shared Function get_sercicenummer_formfield() As String
            get_sercicenummer_formfield = "Servicenummer"
        End Function

        Public Shared Function get_name_antragsteller_formfield() As String
            get_name_antragsteller_formfield = "Name"
        End Function

        Public Shared Function get_strasse_antragsteller_formfield() As String
            get_strasse_antragsteller_formfield = "Straße"
        End Function

        Public Shared Function get_ort_plz_antragsteller_formfield() As String
            ' Spaces on each side of the slash.
            get_ort_plz_antragsteller_formfield = "Postleitzahl / Ort"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            get_antragsdatum_formfield = "Datum"
        End Function

        Public Shared Function get_unfall_formfield() As String
            ' A colon and a space before "Nein"; both are part of the name.
            get_unfall_formfield = "Liegt ein Unfall vor: Nein"
        End Function

        Public Shared Function get_Wahlleistung_formfield() As String
            ' Lower-case "w" and a spaced hyphen.
            get_Wahlleistung_formfield = "wahlleistungen - Nein"
        End Function

        Public Shared Function get_beihilfeänderung_formfield() As String
            ' The method name contains "ä", so every call must use that character too.
            get_beihilfeänderung_formfield = "Beihilfeänderung - Nein"
        End Function

        Public Shared Function get_freieheilfuersorge_formfield() As String
            get_freieheilfuersorge_formfield = "Freie Heilfürsorge - Nein"
        End Function

        Public Shared Function get_auslandsbehandlung_nein_formfield() As String
            ' One long name with two spaced hyphens.
            get_auslandsbehandlung_nein_formfield = "Auslandsbehandlung - Versicherungsschutz bei anderen Unternehmen - Nein"
        End Function

        Public Shared Function get_spaltensumme_formfield() As String
            ' Trailing space; appending 8 gives "Summe Spalte 8".
            get_spaltensumme_formfield = "Summe Spalte" & Space(1)
        End Function

        Public Shared Function get_exportwert_ja() As String
            get_exportwert_ja = "Ja"
        End Function

        Public Shared Function get_prefix() As String
            ' Appending 8 gives "Tabelle/Spalte 8"; the slash is an ordinary character.
            get_prefix = "Tabelle/Spalte" & Space(1)
        End Function

        Public Shared Function get_vorname_suffix() As String
            get_vorname_suffix = ": Vorname Person" & Space(1)
        End Function

        Public Shared Function get_geburtsdatum_suffix() As String
            get_geburtsdatum_suffix = ": Geburtsdatum Person" & Space(1)
        End Function

        Public Shared Function get_feld() As String
            ' Starts with a slash and ends with a space; appending 1 gives "/Feld 1".
            get_feld = "/Feld" & Space(1)
        End Function

        Public Shared Function get_arzneiverbandmittel_suffix() As String
            ' Contains a hyphen directly before the slash.
            get_arzneiverbandmittel_suffix = ": Arznei-/Verbandmittel"
        End Function

        Public Shared Function get_ambulante_suffix() As String
            get_ambulante_suffix = ": Ambulante Behandlungen"
        End Function

        Public Shared Function get_krankenhaus_suffix() As String
            get_krankenhaus_suffix = ": Krankenhausbehandlung"
        End Function

        Public Shared Function get_zahn_suffix() As String
            get_zahn_suffix = ": Zahnbehandlung"
        End Function

        Public Shared Function get_sonstiges_suffix() As String
            get_sonstiges_suffix = ": sonstige Behandlung"
        End Function

        Public Shared Function get_pflege_suffix() As String
            get_pflege_suffix = ": Pflegeversicherung"
        End Function

        Public Shared Function get_ambulant_counter_suffix() As Integer
            ' The counter values are 8, 17, 19, 21 and 23. The gap is 9 after the first and 2
            ' after each of the others, so each value must be kept as given.
            get_ambulant_counter_suffix = 8
        End Function

        Public Shared Function get_krankenhaus_counter_suffix() As Integer
            ' 17 is 8 + 9; the later values each add 2.
            get_krankenhaus_counter_suffix = 17
        End Function

        Public Shared Function get_zahn_counter_suffix() As Integer
            get_zahn_counter_suffix = 19
        End Function

        Public Shared Function get_sonstiges_counter_suffix() As Integer
            get_sonstiges_counter_suffix = 21
        End Function

        Public Shared Function get_pflege_counter_suffix() As Integer
            ' The last counter, 23 = 21 + 2.
            get_pflege_counter_suffix = 23
        End Function

    End Class

    ''' <summary>
    ''' Row fields read "Name", a number, then "_Betrag" or "_Summe". Joined with 6, this gives
    ''' Name6_Betrag.
    ''' </summary>
    Public Class DBV
        Public Shared Function get_versicherungsnummer_formfield() As String
            get_versicherungsnummer_formfield = "Krankenversicherungs-Nr"
        End Function

        Public Shared Function get_vorname_nachname_antragsteller_formfield() As String
            ' Words joined by underscores.
            get_vorname_nachname_antragsteller_formfield = "Vorname_und_Nachname"
        End Function

        Public Shared Function get_strasse_antragsteller_formfield() As String
            ' Underscores, a hyphen and "ß".
            get_strasse_antragsteller_formfield = "Straße_und_Haus-Nr"
        End Function

        Public Shared Function get_plz_antragsteller_formfield() As String
            get_plz_antragsteller_formfield = "PLZ"
        End Function

        Public Shared Function get_ort_formfield() As String
            get_ort_formfield = "Ort"
        End Function

        Public Shared Function get_prefix_formfield() As String
            get_prefix_formfield = "Name"
        End Function

        Public Shared Function get_suffix_formfield() As String
            ' Appending 1, then this suffix, gives Name1_Betrag.
            get_suffix_formfield = "_Betrag"
        End Function

        Public Shared Function get_start_ambulant_formfield() As Integer
            ' The start values 1, 6, 10, 13 and 16 have gaps of 5, 4, 3 and 3. Each must be kept
            ' as given.
            get_start_ambulant_formfield = 1
        End Function

        Public Shared Function get_start_arzneimittel_formfield() As Integer
            get_start_arzneimittel_formfield = 6
        End Function

        Public Shared Function get_start_zahnaerztlich_formfield() As Integer
            ' Gives Name10_Betrag with the amount suffix.
            get_start_zahnaerztlich_formfield = 10
        End Function

        Public Shared Function get_start_stationaer_formfield() As Integer
            ' Gives Name13_Betrag.
            get_start_stationaer_formfield = 13
        End Function

        Public Shared Function get_start_sonstiges_formfield() As Integer
            ' Gives Name16_Betrag.
            get_start_sonstiges_formfield = 16
        End Function

        Public Shared Function get_suffix_summe_formfield() As String
            ' With 16 it gives Name16_Summe; this suffix takes the place of "_Betrag".
            get_suffix_summe_formfield = "_Summe"
        End Function

        Public Shared Function get_ort_datum_formfield() As String
            ' An underscore, not a space, between the words.
            get_ort_datum_formfield = "Ort_Datum"
        End Function

    End Class

    ''' <summary>
    ''' Fixed names, some ending in "_" so that a part can be appended.
    ''' </summary>
    Public Class Central
        Public Shared Function get_versicherungsnummer_formfield() As String
            get_versicherungsnummer_formfield = "Versicherungsnummer"
        End Function

        Public Shared Function get_vorname_formfield() As String
            ' Appending 1 gives "Vorname_1".
            get_vorname_formfield = "Vorname_"
        End Function

        Public Shared Function get_geburtsdatum_formfield() As String
            ' "Geb-Datum_" with 1 appended gives "Geb-Datum_1".
            get_geburtsdatum_formfield = "Geb-Datum_"
        End Function

        Public Shared Function get_betrag_formfield() As String
            ' No trailing underscore, unlike the neighbouring prefixes.
            get_betrag_formfield = "Betrag"
        End Function

        Public Shared Function get_gesamtsumme_formfield() As String
            get_gesamtsumme_formfield = "Summe insgesamt"
        End Function

        Public Shared Function get_teilsumme_formfield() As String
            ' Appending 2 gives "Gesamt_2".
            get_teilsumme_formfield = "Gesamt_"
        End Function

        Public Shared Function get_ort_datum_formfield() As String
            ' "OrtDatum" with no space.
            get_ort_datum_formfield = "OrtDatum"
        End Function

        Public Shared Function get_unfall_formfield() As String
            ' "ja-nein_1" and "ja-nein_2" differ only in the last digit.
            get_unfall_formfield = "ja-nein_1"
        End Function

        Public Shared Function get_unfall_dritte_verursacht_formfield() As String
            get_unfall_dritte_verursacht_formfield = "ja-nein_2"
        End Function

        Public Shared Function get_exportwert_nein_formfield() As String
            ' "2" means no here, while BAV and BPol use "1" for no.
            get_exportwert_nein_formfield = "2"
        End Function

    End Class

    ''' <summary>
    ''' The class name contains "ü". VB accepts it, but every reference must use the same character.
    ''' </summary>
    Public Class Nürnberger
        Public Shared Function get_versicherungsnummer_formfield() As String
            ' A hyphen joins the two words.
            get_versicherungsnummer_formfield = "Versicherungsschein-Nummer"
        End Function

        Public Shared Function get_Name_versicherungsnehmer_formfield() As String
            get_Name_versicherungsnehmer_formfield = "Name des Versicherungsnehmers"
        End Function

        Public Shared Function get_verwende_kontoverbindung_formfield() As String
            ' "ü" must survive the file's encoding.
            get_verwende_kontoverbindung_formfield = "Künftige Kontoverbindung"
        End Function

        Public Shared Function get_kontoinhaber_formfield() As String
            get_kontoinhaber_formfield = "Kontoinhaber"
        End Function

        Public Shared Function get_pruefziffer_formfield() As String
            get_pruefziffer_formfield = "Prüfziffer"
        End Function

        Public Shared Function get_blz_formfield() As String
            get_blz_formfield = "BLZ"
        End Function

        Public Shared Function get_blz2_formfield() As String
            ' "BLZ" and "BLZ_2" are two fields.
            get_blz2_formfield = "BLZ_2"
        End Function

        Public Shared Function get_Kontonummer_formfield() As String
            get_Kontonummer_formfield = "Kontonummer"
        End Function

        Public Shared Function get_Kontonummer2_formfield() As String
            ' "Kontonummer", "_2" and "_3" are three separate fields.
            get_Kontonummer2_formfield = "Kontonummer_2"
        End Function

        Public Shared Function get_Kontonummer3_formfield() As String
            get_Kontonummer3_formfield = "Kontonummer_3"
        End Function

        Public Shared Function get_startwert_name_formfield() As Integer
            ' No prefix or suffix getter exists in this class, so the name built around this
            ' number comes from outside the class.
            get_startwert_name_formfield = 12
        End Function

        Public Shared Function get_startwert_aerztliche_formfield() As Integer
            ' The values 16, 40, 64 and 88 lie 24 apart. 184 breaks that spacing and is not
            ' derived from it.
            get_startwert_aerztliche_formfield = 16
        End Function

        Public Shared Function get_startwert_rezept_formfield() As Integer
            ' 40 is 16 + 24.
            get_startwert_rezept_formfield = 40
        End Function

        Public Shared Function get_startwert_krankenhaus_formfield() As Integer
            ' 64 is 40 + 24.
            get_startwert_krankenhaus_formfield = 64
        End Function

        Public Shared Function get_startwert_zahn_formfield() As Integer
            ' 88 is 64 + 24.
            get_startwert_zahn_formfield = 88
        End Function

        Public Shared Function get_startwert_sonstiges_formfield() As Integer
            get_startwert_sonstiges_formfield = 184
        End Function

        Public Shared Function get_summe_formfield() As Integer
            ' Returns Integer, while get_gesamtsumme_formfield returns the String "200".
            get_summe_formfield = 193
        End Function

        Public Shared Function get_gesamtsumme_formfield() As String
            ' A String, so it is used as written; callers need no conversion to join it.
            get_gesamtsumme_formfield = "200"
        End Function

        Public Shared Function get_ort_datum_formfield() As String
            ' A comma and a space inside the name.
            get_ort_datum_formfield = "Ort, Datum"
        End Function

    End Class

    ''' <summary>
    ''' Name, birth date and address fields match VKB_Beihilfe, but the f numbers do not. This
    ''' class's f3 is "FD_O27", which VKB_Beihilfe calls f7, and this class's f7 is "FD_O23", which
    ''' VKB_Beihilfe calls f6. Pair getters across the two classes by their field name, not by their
    ''' number.
    ''' </summary>
    Public Class VKB_PKV
        Public Shared Function get_antragssumme_formfield() As String
            get_antragssumme_formfield = "FD_Antrsu"
        End Function

        Public Shared Function get_versicherungsnummer_formfield() As String
            get_versicherungsnummer_formfield = "FD_VNummer"
        End Function

        Public Shared Function get_antrag_pkv_formfield() As String
            ' "FD_K998" is copied exactly as written.
            get_antrag_pkv_formfield = "FD_K998"
        End Function

        Public Shared Function get_Name_Antragsteller_formfield() As String
            ' Name1 for the applicant and Name2 for the spouse; the digit is part of the name.
            get_Name_Antragsteller_formfield = "FD_Name1"
        End Function

        Public Shared Function get_geburtsdatum_Antragsteller_formfield() As String
            get_geburtsdatum_Antragsteller_formfield = "FD_GebDat1"
        End Function

        Public Shared Function get_strasse_hausnummer_formfield() As String
            ' By PDF naming rules the dots make this the child "0" below "FD_Str" and "Nr". They
            ' are level separators, not plain punctuation.
            get_strasse_hausnummer_formfield = "FD_Str.Nr.0"
        End Function

        Public Shared Function get_plz_ort_formfield() As String
            ' The comma is part of the name. Only the dot before "0" separates levels.
            get_plz_ort_formfield = "FD_PLZ,Ort.0"
        End Function

        Public Shared Function get_kontoinhaber_formfield() As String
            get_kontoinhaber_formfield = "FD_Bank1"
        End Function

        Public Shared Function get_iban_formfield() As String
            ' FD_Bank3 and FD_Bank4; no getter here returns FD_Bank2, so the digits are not a
            ' count.
            get_iban_formfield = "FD_Bank3"
        End Function

        Public Shared Function get_bic_formfield() As String
            get_bic_formfield = "FD_Bank4"
        End Function

        Public Shared Function get_Name_ehegatte_formfield() As String
            get_Name_ehegatte_formfield = "FD_Name2"
        End Function

        Public Shared Function get_geburtsdatum_ehegatte_formfield() As String
            get_geburtsdatum_ehegatte_formfield = "FD_GebDat2"
        End Function

        Public Shared Function get_f3_formfield() As String
            get_f3_formfield = "FD_O27"
        End Function

        Public Shared Function get_f3_exportwert_formfield() As String
            ' "27a" is a state, not a field name.
            get_f3_exportwert_formfield = "27a"
        End Function

        Public Shared Function get_kind_prefix_formfield() As String
            get_kind_prefix_formfield = "FD_Kind"
        End Function

        Public Shared Function get_kind_suffix_formfield() As String
            ' No separator before "Name", so the counter runs straight into it.
            get_kind_suffix_formfield = "Name"
        End Function

        Public Shared Function get_kind_zaehler_formfield() As Integer
            ' Joined as prefix, counter and suffix, 1 gives FD_Kind1Name.
            get_kind_zaehler_formfield = 1
        End Function

        Public Shared Function get_f7_formfield() As String
            get_f7_formfield = "FD_O23"
        End Function

        Public Shared Function get_f7_exportwert_formfield() As String
            ' "23a" is the state for FD_O23.
            get_f7_exportwert_formfield = "23a"
        End Function

        Public Shared Function get_ort_datum_formfield() As String
            ' A comma inside the name; the other class's "FD_Ort,DatumRS" differs only in the last
            ' two letters.
            get_ort_datum_formfield = "FD_Ort,DatumVS"
        End Function

    End Class

    ''' <summary>
    ''' Shares several FD_ names with the class above and adds dotted receipt prefixes whose
    ''' appended index forms the last level.
    ''' </summary>
    Public Class VKB_Beihilfe
        Public Shared Function get_versicherungsnummer_formfield() As String
            get_versicherungsnummer_formfield = "FD_VNummer"
        End Function

        Public Shared Function get_antragssumme_formfield() As String
            get_antragssumme_formfield = "FD_Antrsu"
        End Function

        Public Shared Function get_Name_Antragsteller_formfield() As String
            get_Name_Antragsteller_formfield = "FD_Name1"
        End Function

        Public Shared Function get_geburtsdatum_Antragsteller_formfield() As String
            get_geburtsdatum_Antragsteller_formfield = "FD_GebDat1"
        End Function

        Public Shared Function get_strasse_hausnummer_formfield() As String
            get_strasse_hausnummer_formfield = "FD_Str.Nr.0"
        End Function

        Public Shared Function get_plz_ort_formfield() As String
            get_plz_ort_formfield = "FD_PLZ,Ort.0"
        End Function

        Public Shared Function get_kontoinhaber_formfield() As String
            ' Plain "Kontoinhaber" here, while the class above uses "FD_Bank1".
            get_kontoinhaber_formfield = "Kontoinhaber"
        End Function

        Public Shared Function get_iban_formfield() As String
            ' "FD_Ktonr.0" and "FD_BLZ.0" are each child 0 below their parents.
            get_iban_formfield = "FD_Ktonr.0"
        End Function

        Public Shared Function get_bic_formfield() As String
            get_bic_formfield = "FD_BLZ.0"
        End Function

        Public Shared Function get_f2_formfield() As String
            ' "FD_O1", with state "1a".
            get_f2_formfield = "FD_O1"
        End Function

        Public Shared Function get_f2_exportwert_formfield() As String
            get_f2_exportwert_formfield = "1a"
        End Function

        Public Shared Function get_Name_ehegatte_formfield() As String
            get_Name_ehegatte_formfield = "FD_Name2"
        End Function

        Public Shared Function get_geburtsdatum_ehegatte_formfield() As String
            get_geburtsdatum_ehegatte_formfield = "FD_GebDat2"
        End Function

        Public Shared Function get_kind_name_prefix_formfield() As String
            ' Joined with 1 and get_kind_name_suffix_formfield it gives FD_Kind1Name.
            get_kind_name_prefix_formfield = "FD_Kind"
        End Function

        Public Shared Function get_kind_name_suffix_formfield() As String
            get_kind_name_suffix_formfield = "Name"
        End Function

        Public Shared Function get_kindergeld_prefix_formfield() As String
            ' The same "FD_Kind" text as the child name prefix; only the suffix tells the two
            ' apart.
            get_kindergeld_prefix_formfield = "FD_Kind"
        End Function

        Public Shared Function get_kindergeld_suffix_formfield() As String
            ' The leading space is part of the suffix, so "FD_Kind" & 1 & " KG" gives "FD_Kind1
            ' KG".
            get_kindergeld_suffix_formfield = Space(1) & "KG"
        End Function

        Public Shared Function get_f6_formfield() As String
            ' Returns "FD_O23", with state "23a".
            get_f6_formfield = "FD_O23"
        End Function

        Public Shared Function get_f6_exportwert_formfield() As String
            get_f6_exportwert_formfield = "23a"
        End Function

        Public Shared Function get_f7_formfield() As String
            get_f7_formfield = "FD_O27"
        End Function

        Public Shared Function get_f7_exportwert_formfield() As String
            get_f7_exportwert_formfield = "27a"
        End Function

        Public Shared Function get_belegnr_k17_formfield() As String
            ' Appending 3 gives FD_12Bel.3.
            get_belegnr_k17_formfield = "FD_12Bel."
        End Function

        Public Shared Function get_belegnr_g17_formfield() As String
            ' Each g17 prefix is its k17 partner with "S2" inserted before the final dot.
            get_belegnr_g17_formfield = "FD_12BelS2."
        End Function

        Public Shared Function get_person_k17_formfield() As String
            ' Appending 3 gives FD_12Per.3; its g17 partner gives FD_12PerS2.3.
            get_person_k17_formfield = "FD_12Per."
        End Function

        Public Shared Function get_person_g17_formfield() As String
            get_person_g17_formfield = "FD_12PerS2."
        End Function

        Public Shared Function get_betrag_k17_formfield() As String
            ' Appending 25 to get_betrag_g17_formfield instead gives FD_12BetrS2.25, the sum name.
            get_betrag_k17_formfield = "FD_12Betr."
        End Function

        Public Shared Function get_betrag_g17_formfield() As String
            get_betrag_g17_formfield = "FD_12BetrS2."
        End Function

        Public Shared Function get_waehrung_k17_formfield() As String
            ' "Waeh" is spelled with "ae"; appending 1 gives FD_12Waeh.1.
            get_waehrung_k17_formfield = "FD_12Waeh."
        End Function

        Public Shared Function get_waehrung_g17_formfield() As String
            get_waehrung_g17_formfield = "FD_12WaehS2."
        End Function

        Public Shared Function get_summe_formfield() As String
            ' This equals get_betrag_g17_formfield followed by "25".
            get_summe_formfield = "FD_12BetrS2.25"
        End Function

        Public Shared Function get_ort_datum_formfield() As String
            get_ort_datum_formfield = "FD_Ort,DatumRS"
        End Function

    End Class

    ''' <summary>
    ''' Getters that share a name with Standard return the same literal. Each class keeps its own
    ''' copy.
    ''' </summary>
    Public Class Consal
        Public Shared Function get_Name_Antragsteller_formfield() As String
            ' Text2 to Text5 hold the personal and date names; Standard returns the same texts.
            get_Name_Antragsteller_formfield = "Text2"
        End Function

        Public Shared Function get_strasse_haus_formfield() As String
            get_strasse_haus_formfield = "Text3"
        End Function

        Public Shared Function get_plz_ort_formfield() As String
            get_plz_ort_formfield = "Text4"
        End Function

        Public Shared Function get_lfd_nr_formfield() As String
            ' Appending 1 gives "lfdNr_1".
            get_lfd_nr_formfield = "lfdNr_"
        End Function

        Public Shared Function get_person_formfield() As String
            ' Appending 1 gives "Antragsteller_1"; MV's check box prefix is the same text.
            get_person_formfield = "Antragsteller_"
        End Function

        Public Shared Function get_rechnungsdatum_formfield() As String
            ' Appending 2 gives "Rechnungsdatum_2".
            get_rechnungsdatum_formfield = "Rechnungsdatum_"
        End Function

        Public Shared Function get_leistungsart_formfield() As String
            get_leistungsart_formfield = "Leistungsart_"
        End Function

        Public Shared Function get_rechnungsbetrag_formfield() As String
            get_rechnungsbetrag_formfield = "Rechnungsbetrag_"
        End Function

        Public Shared Function get_erstattung_prozent_formfield() As String
            ' The percent sign is part of the field name.
            get_erstattung_prozent_formfield = "Kostenerstattung%_"
        End Function

        Public Shared Function get_erstattung_betrag_formfield() As String
            ' The stem here is not the same string as in get_erstattung_prozent_formfield; both
            ' must stay exactly as written.
            get_erstattung_betrag_formfield = "KostenersattungEUR_"
        End Function

        Public Shared Function get_antragssumme_formfield() As String
            get_antragssumme_formfield = "Gesamtsumme"
        End Function

        Public Shared Function get_ort_datum_formfield() As String
            get_ort_datum_formfield = "Text5"
        End Function

    End Class

    ''' <summary>
    ''' The Text2 to Text5 and row getters repeat Consal's literals. Text1 and Text6 to Text8 appear
    ''' only in this class.
    ''' </summary>
    Public Class Standard
        Public Shared Function get_Name_PKV_formfield() As String
            ' "Text1" appears only in this class.
            get_Name_PKV_formfield = "Text1"
        End Function

        Public Shared Function get_Strasse_Hausnummer_PKV_formfield() As String
            get_Strasse_Hausnummer_PKV_formfield = "Text6"
        End Function

        Public Shared Function get_PLZ_Ort_PKV_formfield() As String
            get_PLZ_Ort_PKV_formfield = "Text7"
        End Function

        Public Shared Function get_Name_Antragsteller_formfield() As String
            get_Name_Antragsteller_formfield = "Text2"
        End Function

        Public Shared Function get_strasse_haus_formfield() As String
            get_strasse_haus_formfield = "Text3"
        End Function

        Public Shared Function get_plz_ort_formfield() As String
            get_plz_ort_formfield = "Text4"
        End Function

        Public Shared Function get_versicherungsnummer_formfield() As String
            ' "Text8" follows Text6 and Text7 but is declared after the Text2 to Text4 getters.
            get_versicherungsnummer_formfield = "Text8"
        End Function

        Public Shared Function get_lfd_nr_formfield() As String
            ' The same row prefixes as the class above; appending 1 gives "lfdNr_1".
            get_lfd_nr_formfield = "lfdNr_"
        End Function

        Public Shared Function get_person_formfield() As String
            get_person_formfield = "Antragsteller_"
        End Function

        Public Shared Function get_rechnungsdatum_formfield() As String
            get_rechnungsdatum_formfield = "Rechnungsdatum_"
        End Function

        Public Shared Function get_leistungsart_formfield() As String
            get_leistungsart_formfield = "Leistungsart_"
        End Function

        Public Shared Function get_rechnungsbetrag_formfield() As String
            get_rechnungsbetrag_formfield = "Rechnungsbetrag_"
        End Function

        Public Shared Function get_antragssumme_formfield() As String
            get_antragssumme_formfield = "Gesamtsumme"
        End Function

        Public Shared Function get_ort_datum_formfield() As String
            get_ort_datum_formfield = "Text5"
        End Function

    End Class

    ''' <summary>
    ''' Table cells are "vers", a dot, then a number. The totals use "versSum." as a parent with
    ''' children appended.
    ''' </summary>
    Public Class Barmenia
        Public Shared Function get_versicherungsnummer_formfield() As String
            ' A child of "leistungsauftrag"; all eight personal and bank names sit under that
            ' parent.
            get_versicherungsnummer_formfield = "leistungsauftrag.versicherungsnummer"
        End Function

        Public Shared Function get_Name_Antragsteller_formfield() As String
            get_Name_Antragsteller_formfield = "leistungsauftrag.name"
        End Function

        Public Shared Function get_strasse_Antragsteller_formfield() As String
            get_strasse_Antragsteller_formfield = "leistungsauftrag.strasse"
        End Function

        Public Shared Function get_plz_Antragsteller_formfield() As String
            get_plz_Antragsteller_formfield = "leistungsauftrag.plz"
        End Function

        Public Shared Function get_ort_Antragsteller_formfield() As String
            get_ort_Antragsteller_formfield = "leistungsauftrag.wohnort"
        End Function

        Public Shared Function get_iban_formfield() As String
            ' The last part is "ibannummer", one word.
            get_iban_formfield = "leistungsauftrag.ibannummer"
        End Function

        Public Shared Function get_bic_formfield() As String
            get_bic_formfield = "leistungsauftrag.bicnummer"
        End Function

        Public Shared Function get_kontoinhaber_formfield() As String
            get_kontoinhaber_formfield = "leistungsauftrag.kontoinhaber"
        End Function

        Public Shared Function get_vorname_tabelle_formfield() As String
            ' "versP" has no dot; appending 1 gives "versP1".
            get_vorname_tabelle_formfield = "versP"
        End Function

        Public Shared Function get_spalte_prefix_formfield() As String
            ' With get_spalte_suffix_formfield and 8 it gives "vers.8".
            get_spalte_prefix_formfield = "vers"
        End Function

        Public Shared Function get_spalte_suffix_formfield() As String
            ' A dot alone, so the number after it becomes a child of "vers".
            get_spalte_suffix_formfield = "."
        End Function

        Public Shared Function get_startwert_ambulant_formfield() As Integer
            ' The start values 1, 8, 12 and 15 have gaps of 7, 4 and 3. Each must be kept as
            ' given.
            get_startwert_ambulant_formfield = 1
        End Function

        Public Shared Function get_startwert_stationaer_formfield() As Integer
            ' 8 gives "vers.8" with the prefix and the dot.
            get_startwert_stationaer_formfield = 8
        End Function

        Public Shared Function get_startwert_zahn_formfield() As Integer
            get_startwert_zahn_formfield = 12
        End Function

        Public Shared Function get_startwert_sonst_formfield() As Integer
            get_startwert_sonst_formfield = 15
        End Function

        Public Shared Function get_teilsumme_formfield() As String
            ' Appending 1 gives versSum.1.
            get_teilsumme_formfield = "versSum."
        End Function

        Public Shared Function get_summe_total_formfield() As String
            ' No dot; a complete name beside the versSum children.
            get_summe_total_formfield = "versSumTotal"
        End Function

        Public Shared Function get_ort_datum_formfield() As String
            ' This equals get_spalte_prefix_formfield, then get_spalte_suffix_formfield, then
            ' "20", so it has the same shape as a table cell with index 20.
            get_ort_datum_formfield = "vers.20"
        End Function

    End Class

    ''' <summary>
    ''' Fixed names and prefixes, with one check box and its "Ja" state.
    ''' </summary>
    Public Class DKV
        Public Shared Function get_versicherungsnummer_formfield() As String
            ' The generic word "Textfield" is the whole name.
            get_versicherungsnummer_formfield = "Textfield"
        End Function

        Public Shared Function get_einreichen_rechnungen_formfield() As String
            get_einreichen_rechnungen_formfield = "Rechnungen"
        End Function

        Public Shared Function get_ueberweisen_auf_formfield() As String
            get_ueberweisen_auf_formfield = "Beitragskonto"
        End Function

        Public Shared Function get_vorname_spalte_formfield() As String
            ' Appending 1 gives "Vorname_1".
            get_vorname_spalte_formfield = "Vorname_"
        End Function

        Public Shared Function get_rechnungsdatum_prefix_formfield() As String
            ' A space inside the prefix; get_suffix_formfield supplies "_" separately.
            get_rechnungsdatum_prefix_formfield = "Beleg vom"
        End Function

        Public Shared Function get_betrag_prefix_formfield() As String
            ' "EUR" in capitals.
            get_betrag_prefix_formfield = "EUR"
        End Function

        Public Shared Function get_suffix_formfield() As String
            ' A single underscore, not a dot, so it adds no level.
            get_suffix_formfield = "_"
        End Function

        Public Shared Function get_teilsumme_formfield() As String
            ' Appending 1 gives "Gesamt_1".
            get_teilsumme_formfield = "Gesamt_"
        End Function

        Public Shared Function get_gesamtsumme_formfield() As String
            get_gesamtsumme_formfield = "Insgesamt"
        End Function

        Public Shared Function get_datum_formfield() As String
            ' "Datum" and "Datum Unterschrift" are two names.
            get_datum_formfield = "Datum"
        End Function

        Public Shared Function get_antragsdatum_unterschrift_formfield() As String
            get_antragsdatum_unterschrift_formfield = "Datum Unterschrift"
        End Function

        Public Shared Function get_konto_bekannt_ja_formfield() As String
            ' A check box. The state this class offers is get_ja_formfield, "Ja".
            get_konto_bekannt_ja_formfield = "Kontrollkästchen_Bekannt"
        End Function

        Public Shared Function get_ja_formfield() As String
            get_ja_formfield = "Ja"
        End Function

    End Class

    ''' <summary>
    ''' Four generic Text names and one check box with its "Ja" state.
    ''' </summary>
    Public Class DeutscherRing
        Public Shared Function get_versicherungsnummer_formfield() As String
            ' Text9, Text10, Text4 and Text11 are not in getter order; each is kept as given.
            get_versicherungsnummer_formfield = "Text9"
        End Function

        Public Shared Function get_name_vorname_formfield() As String
            get_name_vorname_formfield = "Text10"
        End Function

        Public Shared Function get_anzahl_rechnungen_formfield() As String
            get_anzahl_rechnungen_formfield = "Text4"
        End Function

        Public Shared Function get_antragsdatum_formfield() As String
            get_antragsdatum_formfield = "Text11"
        End Function

        Public Shared Function get_abbuchung_formfield() As String
            ' A check box. The state this class offers is get_option_ja_formfield, "Ja".
            get_abbuchung_formfield = "Kontrollkästchen1"
        End Function

        Public Shared Function get_option_ja_formfield() As String
            get_option_ja_formfield = "Ja"
        End Function

    End Class

End Class
