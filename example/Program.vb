Module Program

    Sub Main()
        Console.WriteLine(PDF_Filler.PDF_Filler.Name() & " " & PDF_Filler.PDF_Filler.Version())

        ' The field names a caller writes into the THR form.
        Console.WriteLine("First name:  " & PDF_Filler.PDF_Filler.THR.get_vorname_bhberechtigter_formfield())
        Console.WriteLine("Last name:   " & PDF_Filler.PDF_Filler.THR.get_nachname_bhberechtigter_formfield())
        Console.WriteLine("Birth date:  " & PDF_Filler.PDF_Filler.THR.get_geburtsdatum_bhberechtigter_prefix_formfield() &
                          PDF_Filler.PDF_Filler.THR.get_geburtsdatum_bhberechtigter_startwert_formfield() &
                          PDF_Filler.PDF_Filler.THR.get_geburtsdatum_bhberechtigter_suffix_formfield())

        ' The first receipt row of each person: the row prefix joined with that person's start value.
        Dim prefix = PDF_Filler.PDF_Filler.THR.get_prefix_belegnr_formfield()
        Console.WriteLine("Applicant:   " & prefix & PDF_Filler.PDF_Filler.THR.get_antragsteller_startwert_formfield())
        Console.WriteLine("Spouse:      " & prefix & PDF_Filler.PDF_Filler.THR.get_ehegatte_startwert_formfield())
        Console.WriteLine("Child:       " & prefix & PDF_Filler.PDF_Filler.THR.get_kind_startwert_formfield())
    End Sub

End Module
