' Builds a patient's drug-misuse history screen from the clinical and prescribing tables held on
' Main. Show_History reads matching coded entries newest first and lists them in Histgrid. Along
' the way it passes each one to PopArray3 against numbered slots, and later copies those slots
' from GridArray3 into HistGridX. Advice entries and chapter 04 prescriptions are added in
' separate passes. It then runs RCChecks and sets the Exclude and CurrentlyOn flags from the
' latest completion and service codes before filling and sorting the grids.
Imports TalrivikDC
Imports System.ComponentModel

Partial Public Class FrmDrugMisuse
    Inherits TalrivikDC.FrmBlank

    Private Sub Show_History()

        ' Short counter shared by both clinical loops and by the two 23-row loops over HistGridX.
        Dim H As Short

        'Decide if patient has clinical notes 
        Dim datarowpats() As DataRow = Main.ClinicalHistory.Select("readcode in('9k5..', '9k50.', '9G2..', 'E24..','E25z.', 'E247z', '388..', '388k.', '44qB.', '136..', '137R.','8CAL.', '9HC2.','9HC3.','8BI..','9c07.','8CM..','13WZ.','13W..','62...','L183.','9k...','9K...','13Ir.','1545.','633Z.','64c..','8H73.','8H75.','8H7B.','8I3p.','43d5.','43C3.','43C2.','41C..','68N1.','68N3.','8I3r.','8I3v.','6829.','43X4.','43X3.','43h3.','65W5.','8I3v.','6829.','43X4.','43X3.','43h3.','8I3q.','8I3r.','68N6.','65F1.','65F2.','65F3.','65F4.','65F6.','ZV647','65FA.','65FB.','65MD.','65ME.','65MF.','65MG.','43b..')", "startdate desc")
        Dim rc As New ReadCodeEvent

        For H = 0 To datarowpats.GetUpperBound(0)

            ' Writes each selected row's recorded date and code to the console. This has no effect
            ' on the grids or the slots.
            Console.WriteLine(datarowpats(H)("DateRecorded"))
            Console.WriteLine(datarowpats(H)("ReadCode"))
            rc.StartDate = #1/1/1800#
            rc.DateRecorded = #1/1/1800#
            rc.ReadCode = ""
            rc.ReadCodeDescription = ""
            rc.ReadCodeMeaningExtension = ""

            If IsDBNull(datarowpats(H)("StartDate")) = False Then rc.StartDate = CDate(datarowpats(H)("StartDate"))
            If IsDBNull(datarowpats(H)("DateRecorded")) = False Then rc.DateRecorded = CDate(datarowpats(H)("DateRecorded"))
            If IsDBNull(datarowpats(H)("ReadCode")) = False Then rc.ReadCode = CStr(datarowpats(H)("ReadCode"))
            If IsDBNull(datarowpats(H)("ReadCodeDescription")) = False Then rc.ReadCodeDescription = CStr(datarowpats(H)("ReadCodeDescription"))
            If IsDBNull(datarowpats(H)("ReadCodeMeaningExtension")) = False Then rc.ReadCodeMeaningExtension = CStr(datarowpats(H)("ReadCodeMeaningExtension"))

            ' The 1800 default means a null StartDate always fails the 1900 test and falls back to
            ' DateRecorded. If both are null, the entry still carries the 1800 date.
            If rc.StartDate < #1/1/1900# Then rc.StartDate = rc.DateRecorded
            ' A code such as "9k5" (three characters) becomes "ZZZZZ", which matches no branch
            ' below. Without this, Substring(0, 5) would throw on any code shorter than five
            ' characters.
            If rc.ReadCode.Length < 5 Then rc.ReadCode = "ZZZZZ"

            ' Each test is an independent If on the first five characters, and a listed code adds
            ' one Histgrid row with start date, description and meaning extension.
            If rc.ReadCode.Substring(0, 5) = "9k5.." Then Histgrid.Rows.Add(rc.StartDate, rc.ReadCodeDescription, rc.ReadCodeMeaningExtension)
            If rc.ReadCode.Substring(0, 5) = "9k50." Then Histgrid.Rows.Add(rc.StartDate, rc.ReadCodeDescription, rc.ReadCodeMeaningExtension)
            If rc.ReadCode.Substring(0, 5) = "9G2.." Then Histgrid.Rows.Add(rc.StartDate, rc.ReadCodeDescription, rc.ReadCodeMeaningExtension)
            If rc.ReadCode.Substring(0, 5) = "E24.." Or rc.ReadCode.Substring(0, 5) = "E25z." _
            Or rc.ReadCode.Substring(0, 5) = "E247z" Then Histgrid.Rows.Add(rc.StartDate, rc.ReadCodeDescription, rc.ReadCodeMeaningExtension)
            If rc.ReadCode.Substring(0, 5) = "136.." Or rc.ReadCode.Substring(0, 5) = "137R." _
            Or rc.ReadCode.Substring(0, 5) = "8CAL." Then Histgrid.Rows.Add(rc.StartDate, rc.ReadCodeDescription, rc.ReadCodeMeaningExtension)

            If rc.ReadCode.Substring(0, 5) = "388k." Or rc.ReadCode.Substring(0, 5) = "388.." Or rc.ReadCode.Substring(0, 5) = "44qB." _
            Or rc.ReadCode.Substring(0, 5) = "9HC2." Or rc.ReadCode.Substring(0, 5) = "8CM.." Or rc.ReadCode.Substring(0, 5) = "9c07." _
            Or rc.ReadCode.Substring(0, 5) = "8BI.." Then
                Histgrid.Rows.Add(rc.StartDate, rc.ReadCodeDescription, rc.ReadCodeMeaningExtension)

            End If

            If rc.ReadCode.Substring(0, 5) = "9HC3." Then
                Histgrid.Rows.Add(rc.StartDate, rc.ReadCodeDescription, rc.ReadCodeMeaningExtension)

                ' Both bounds are strict, so a 9HC3. entry falling exactly on startyeard or
                ' endyeard is still listed in Histgrid but fills no review slot.
                If rc.StartDate > startyeard.Date And rc.StartDate < endyeard.Date Then
                    If Review1 = False Then PopArray3(4, rc.ReadCode, "Last man plan review", rc.StartDate, rc.ReadCodeMeaningExtension, "9HC3.", "", "", "", "", "", "", "")
                    ' The next in-window 9HC3. finds Review1 set and Review2 clear, so it fills
                    ' slot 5. Later ones are ignored, and neither flag is reset in this method.
                    If Review1 = True And Review2 = False Then PopArray3(5, rc.ReadCode, "Previous man plan review", rc.StartDate, rc.ReadCodeMeaningExtension, "9HC3.", "", "", "", "", "", "", "") : Review2 = True
                    Review1 = True
                End If
            End If

            If rc.ReadCode.Substring(0, 5) = "13WZ." Or rc.ReadCode.Substring(0, 5) = "13W.." Or rc.ReadCode.Substring(0, 5) = "62..." _
             Or rc.ReadCode.Substring(0, 5) = "L183." Or rc.ReadCode.Substring(0, 5) = "9k..." Or rc.ReadCode.Substring(0, 5) = "1545." _
             Or rc.ReadCode.Substring(0, 5) = "64c.." Or rc.ReadCode.Substring(0, 5) = "9K..." Or rc.ReadCode.Substring(0, 5) = "13Ir." _
             Or rc.ReadCode.Substring(0, 5) = "633Z." Or rc.ReadCode.Substring(0, 5) = "8H73." Or rc.ReadCode.Substring(0, 5) = "8H75." Or rc.ReadCode.Substring(0, 5) = "8H7B." Then

                Histgrid.Rows.Add(rc.StartDate, rc.ReadCodeDescription, rc.ReadCodeMeaningExtension)
            End If
            If rc.ReadCode.Substring(0, 5) = "8I3p." Or rc.ReadCode.Substring(0, 5) = "43d5." Or rc.ReadCode.Substring(0, 5) = "43C3." _
            Or rc.ReadCode.Substring(0, 5) = "43C2." Then Histgrid.Rows.Add(rc.StartDate, rc.ReadCodeDescription, rc.ReadCodeMeaningExtension)

            If rc.ReadCode.Substring(0, 5) = "68N1." Or rc.ReadCode.Substring(0, 5) = "68N3." Or rc.ReadCode.Substring(0, 5) = "8I3r." _
            Or rc.ReadCode.Substring(0, 5) = "41C.." Then Histgrid.Rows.Add(rc.StartDate, rc.ReadCodeDescription, rc.ReadCodeMeaningExtension)

            If rc.ReadCode.Substring(0, 5) = "8I3v." Or rc.ReadCode.Substring(0, 5) = "6829." Or rc.ReadCode.Substring(0, 5) = "43X4." _
            Or rc.ReadCode.Substring(0, 5) = "43X3." Or rc.ReadCode.Substring(0, 5) = "43h3." Then Histgrid.Rows.Add(rc.StartDate, rc.ReadCodeDescription, rc.ReadCodeMeaningExtension)

            If rc.ReadCode.Substring(0, 5) = "65F1." Or rc.ReadCode.Substring(0, 5) = "65F2." Or rc.ReadCode.Substring(0, 5) = "65F3." _
            Or rc.ReadCode.Substring(0, 5) = "65F4." Or rc.ReadCode.Substring(0, 5) = "43b.." Then Histgrid.Rows.Add(rc.StartDate, rc.ReadCodeDescription, rc.ReadCodeMeaningExtension)

            If rc.ReadCode.Substring(0, 5) = "8I3q." Or rc.ReadCode.Substring(0, 5) = "ZV647" Or rc.ReadCode.Substring(0, 5) = "65FA." _
            Or rc.ReadCode.Substring(0, 5) = "65FB." Then Histgrid.Rows.Add(rc.StartDate, rc.ReadCodeDescription, rc.ReadCodeMeaningExtension)

            If rc.ReadCode.Substring(0, 5) = "65MD." Or rc.ReadCode.Substring(0, 5) = "65ME." Or rc.ReadCode.Substring(0, 5) = "65MF." _
            Or rc.ReadCode.Substring(0, 5) = "65MG." Or rc.ReadCode.Substring(0, 5) = "68N6." Then Histgrid.Rows.Add(rc.StartDate, rc.ReadCodeDescription, rc.ReadCodeMeaningExtension)

            ' These calls run for every selected row, whatever its code. Each passes the row's
            ' code, date and one text field beside up to eight codes tied to that slot number.
            PopArray3(2, rc.ReadCode, "Drug misuse - enhanced service", rc.StartDate, rc.ReadCodeMeaningExtension, "9k5..", "", "", "", "", "", "", "")
            PopArray3(3, rc.ReadCode, "Management plan agreed", rc.StartDate, rc.ReadCodeMeaningExtension, "9HC2.", "", "", "", "", "", "", "")
            PopArray3(6, rc.ReadCode, "Hep B status", rc.StartDate, rc.ReadCodeDescription, "68N1.", "68N3.", "8I3r.", "68N6.", "", "", "", "")
            PopArray3(8, rc.ReadCode, "SMR", rc.StartDate, rc.ReadCodeMeaningExtension, "9G2..", "", "", "", "", "", "", "")
            PopArray3(9, rc.ReadCode, "Christo inventory", rc.StartDate, rc.ReadCodeMeaningExtension, "388k.", "388..", "", "", "", "", "", "")
            PopArray3(10, rc.ReadCode, "Toxicology test", rc.StartDate, "", "44qB.", "", "", "", "", "", "", "")
            ' Slot 11 gets two calls so more codes can be listed than the eight parameters allow.
            ' The second call sends description plus extension for 62... and 13Ir., and 62...
            ' appears in both lists.
            PopArray3(11, rc.ReadCode, "Dependent children", rc.StartDate, rc.ReadCodeMeaningExtension, "L183.", "13WZ.", "13W..", "1545.", "62...", "633Z.", "", "")
            PopArray3(11, rc.ReadCode, "Dependent children", rc.StartDate, rc.ReadCodeDescription & " " & rc.ReadCodeMeaningExtension, "62...", "13Ir.", "", "", "", "", "", "")
            PopArray3(12, rc.ReadCode, "CPA form completed", rc.StartDate, rc.ReadCodeMeaningExtension, "64c..", "", "", "", "", "", "", "")
            PopArray3(13, rc.ReadCode, "Referred to Social Worker", rc.StartDate, rc.ReadCodeMeaningExtension, "8H75.", "", "", "", "", "", "", "")
            PopArray3(14, rc.ReadCode, "Info & Consent form", rc.StartDate, "", "9K...", "", "", "", "", "", "", "")

            PopArray3(17, rc.ReadCode, "HIV status", rc.StartDate, rc.ReadCodeDescription, "8I3p.", "43C3.", "43C2.", "43d5.", "", "", "", "")
            PopArray3(18, rc.ReadCode, "Hep C antibody status", rc.StartDate, rc.ReadCodeDescription, "43X4.", "43X3.", "8I3v.", "6829.", "", "", "", "")
            PopArray3(19, rc.ReadCode, "Hep C PCR status", rc.StartDate, rc.ReadCodeMeaningExtension, "43h3.", "", "", "", "", "", "", "")
            ' 65MD. to 65MG. are listed for slot 20 here and for slot 21 on the next line.
            PopArray3(20, rc.ReadCode, "Hep A immunisation", rc.StartDate, rc.ReadCodeDescription, "65FA.", "65FB.", "65MD.", "65ME.", "65MF.", "65MG.", "8I3q.", "ZV647")
            ' Slot 21 is split over two calls like slot 11, giving twelve codes in total.
            PopArray3(21, rc.ReadCode, "Hep B immunisation", rc.StartDate, rc.ReadCodeDescription, "65F1.", "65F2.", "65F3.", "65F4.", "65MD.", "65ME.", "65MF.", "65MG.")
            PopArray3(21, rc.ReadCode, "Hep B immunisation", rc.StartDate, rc.ReadCodeDescription, "8I3r.", "43b..", "65F6.", "68N6.", "", "", "", "")

            PopArray3(22, rc.ReadCode, "Drug misuse - E.S. complete", rc.StartDate, rc.ReadCodeMeaningExtension, "9k50.", "", "", "", "", "", "", "")

        Next

        ' 8CA.. entries get their own pass because their slot depends on the meaning extension
        ' text, not the code alone.
        datarowpats = Main.ClinicalHistory.Select("readcode in('8CA..')", "startdate desc")

        For H = 0 To datarowpats.GetUpperBound(0)

            rc.StartDate = #1/1/1800#
            rc.DateRecorded = #1/1/1800#
            rc.ReadCode = ""
            rc.ReadCodeDescription = ""
            rc.ReadCodeMeaningExtension = ""

            If IsDBNull(datarowpats(H)("StartDate")) = False Then rc.StartDate = CDate(datarowpats(H)("StartDate"))
            If IsDBNull(datarowpats(H)("DateRecorded")) = False Then rc.DateRecorded = CDate(datarowpats(H)("DateRecorded"))
            If IsDBNull(datarowpats(H)("ReadCode")) = False Then rc.ReadCode = CStr(datarowpats(H)("ReadCode"))
            If IsDBNull(datarowpats(H)("ReadCodeDescription")) = False Then rc.ReadCodeDescription = CStr(datarowpats(H)("ReadCodeDescription"))
            If IsDBNull(datarowpats(H)("ReadCodeMeaningExtension")) = False Then rc.ReadCodeMeaningExtension = CStr(datarowpats(H)("ReadCodeMeaningExtension"))

            If rc.StartDate < #1/1/1900# Then rc.StartDate = rc.DateRecorded
            If rc.ReadCode.Length < 5 Then rc.ReadCode = "ZZZZZ"

            If rc.ReadCode.Substring(0, 5) = "8CA.." Then

                ' String.Contains is case-sensitive. One extension holding both phrases fills
                ' slots 16 and 15, and one holding neither is only listed in Histgrid.
                If rc.ReadCodeMeaningExtension.Contains("Safe sex") Then PopArray3(16, rc.ReadCode, "Safe sex advice", rc.StartDate, "", "8CA..", "", "", "", "", "", "", "")
                If rc.ReadCodeMeaningExtension.Contains("Safe injecting") Then PopArray3(15, rc.ReadCode, "Safe injecting advice", rc.StartDate, "", "8CA..", "", "", "", "", "", "", "")
                Histgrid.Rows.Add(rc.StartDate, rc.ReadCodeDescription, rc.ReadCodeMeaningExtension)

            End If

        Next

        ' Prescribing 04 chapters
        Dim Scripts() As DataRow = Main.PrescribingHistory.Select("BNFChapter like '04%'", "date desc")
        ' Reused like rc, so each row starts from the 1800 date and empty strings before its
        ' non-null columns are copied in.
        Dim PE As New PrescribingEvent
        Dim I As Integer

        For I = 0 To Scripts.GetUpperBound(0)
            PE.PDate = #1/1/1800#
            PE.BNFChapter = ""
            PE.DrugName = ""
            If IsDBNull(Scripts(I)("Date")) = False Then PE.PDate = CDate(Scripts(I)("Date"))
            If IsDBNull(Scripts(I)("BNFChapter")) = False Then PE.BNFChapter = CStr(Scripts(I)("BNFChapter"))
            If IsDBNull(Scripts(I)("DrugName")) = False Then PE.DrugName = CStr(Scripts(I)("DrugName"))
            ' Prefix tests on the chapter string: "04070200" passes, while "040102" does not match
            ' "040101".
            If PE.BNFChapter.StartsWith("040702") OrElse PE.BNFChapter.StartsWith("0410") OrElse PE.BNFChapter.StartsWith("040101") Then

                Histgrid.Rows.Add(PE.PDate, PE.DrugName, "")

            End If


        Next

        ' Runs after every slot for this call has been passed to PopArray3 and before Exclude and
        ' CurrentlyOn are recomputed.
        RCChecks()

        'Exit drug misuse

        Dim Exdrug() As DataRow = Main.ClinicalHistory.Select("readcode = '9k5..'", "startdate desc")

        Dim Completed() As DataRow = Main.ClinicalHistory.Select("readcode = '9k50.'", "startdate desc")

        ' Both flags are cleared on each call so that only the loop below can set them.
        Exclude = False
        CurrentlyOn = False

        ' A time-only literal is the minimum Date (1 January year 1), used as "no date yet".
        Dim Detoxdate As Date = #12:00:00 AM#

        Dim Exdrugdate As Date = #12:00:00 AM#
        ' Completed is sorted by start date descending, so Completed(0) is the latest 9k50. record.
        ' With none, Detoxdate stays the minimum Date and every 9k5.. entry counts as after it.
        If Completed.Length > 0 AndAlso IsDBNull(Completed(0)("startdate")) = False Then Detoxdate = CDate(Completed(0)("startdate"))

        ' Exdrug is newest first, so the loop walks back from the latest 9k5.. and stops at the
        ' first one on or before Detoxdate. Rows with a null start date are skipped.
        For Each dr As DataRow In Exdrug
            If IsDBNull(dr("startdate")) Then Continue For
            Dim thisdate As Date = CDate(dr("startdate"))
            If thisdate <= Detoxdate Then Exit For
            CurrentlyOn = True
            ' The minimum-date test is needed for the first assignment, since no date is earlier
            ' than it. Later rows are older, so Exdrugdate ends as the oldest 9k5.. after the
            ' completion.
            If thisdate < Exdrugdate Or Exdrugdate = #12:00:00 AM# Then Exdrugdate = thisdate
        Next

        ' For example, with 9k5.. entries in March and January and 9k50. in February, Exdrugdate
        ' is March and Exclude stays False. With 9k50. in April, the loop exits at once,
        ' Exdrugdate stays minimal and Exclude becomes True. With no 9k50., Detoxdate is minimal
        ' too and Exclude stays False.
        If Detoxdate > Exdrugdate Then Exclude = True


        ' The 23 rows must exist before the next loop sets CurrentCell on rows 0 to 22.
        For H = 0 To 22
            HistGridX.Rows.Add()
        Next

        ' Rows 0, 1 and 7 get no PopArray3 call in this method, so their cells show whatever
        ' GridArray3 already held at those indexes.
        For H = 0 To 22


            With HistGridX
                ' Styling of row 0 and of rows 1 and 7 is reapplied on every pass, and gives the
                ' same result each time.
                .CurrentCell = .Rows(0).Cells(0)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(1)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(2)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(3)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue


                ' GridArray3 columns 0 to 2 go into grid cells 1 to 3, and cell 0 gets no value
                ' here.
                .CurrentCell = .Rows(H).Cells(1)
                .CurrentCell.Value = GridArray3(H, 0)
                .CurrentCell = .Rows(H).Cells(2)
                .CurrentCell.Value = GridArray3(H, 1)
                .CurrentCell = .Rows(H).Cells(3)
                .CurrentCell.Value = GridArray3(H, 2)
                .CurrentCell = .Rows(1).Cells(1)
                .CurrentCell.Style.ForeColor = Color.Blue
                .CurrentCell = .Rows(7).Cells(1)
                .CurrentCell.Style.ForeColor = Color.Blue
            End With

        Next

        ' Rows are added in three passes (clinical codes, advice, prescriptions), so only this
        ' sort puts them in one date order, by date rather than by text.
        Histgrid.Sort(New NewestFirst)
    End Sub

End Class
