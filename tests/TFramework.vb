Imports hi_drugmisuse

''' <summary>The framework's rules, through 004's template where a template is needed.</summary>
<TestFixture>
Public Class TFramework

    <Test>
    Public Sub TheRecordLoadsIntoTheHistoryAndItsTooltips()
        Dim r = NewRecord()
        ' The trailing 30 is the entry's value. The tooltip puts it after the description and
        ' writes #3/2/2026#, which is 2 March, as 02/03/2026.
        AddHistory(r, "136..", "Alcohol consumption", "", #3/2/2026#, 30)
        AddPrescription(r, "04100300", "Methadone 1mg/ml oral solution", #2/20/2026#)
        Using f = Open(New FrmDrugMisuse)
            ' Opening the form fills Main.ClinicalHistory and Main.PrescribingHistory, which later
            ' checks query directly.
            Assert.That(Main.ClinicalHistory.Select("ReadCode = '136..'").Length, [Is].EqualTo(1))
            Assert.That(Main.PrescribingHistory.Rows(0)("DrugName"), [Is].EqualTo("Methadone 1mg/ml oral solution"))
            Assert.That(f.RCWeekly.SetToolTip, [Is].EqualTo("Alcohol consumption 30 was last recorded 02/03/2026"))
            Assert.That(Mark(f.RCWeekly), [Is].EqualTo("Pass"))
            ' An item with no history gets a tooltip made of its caption followed by "has not been
            ' recorded".
            Assert.That(f.RCOpiate.SetToolTip, [Is].EqualTo(f.RCOpiate.Caption & " has not been recorded"))
        End Using
    End Sub

    <Test>
    Public Sub AMissingRecordClosesTheTemplate()
        ' Pointing the record at a path that does not exist makes opening set Main.AbortFlag and
        ' dispose the form. That is why no Using block wraps it.
        NewGpass.Record.RecordFile = IO.Path.Combine(IO.Path.GetTempPath(), "no-such-record.xml")
        Dim f = Open(New FrmDrugMisuse)
        Assert.That(Main.AbortFlag)
        Assert.That(f.IsDisposed)
    End Sub

    <Test>
    Public Sub TheRequestFlagsDecideWhatIsLoaded()
        Dim r = NewRecord()
        AddPrescription(r, "04100300", "Methadone", #2/20/2026#, True)
        ' The load flags are shared on Main and are read each time OpenRecord and LoadHistory run.
        Main.LoadDemographics = False : Main.LoadPracticeInfo = False : Main.PracticeName = ""
        Main.Prescriptions = False : Main.Repeats = False
        Main.OpenRecord()
        Main.LoadHistory(New FrmBlank)
        ' With every flag off, no address, practice name or prescription rows are loaded.
        Assert.That(FrmBlank.p.Address1, [Is].EqualTo(""))
        Assert.That(Main.PracticeName, [Is].EqualTo(""))
        Assert.That(Main.PrescribingHistory.Rows.Count, [Is].EqualTo(0))
        Main.Prescriptions = True
        Main.LoadHistory(New FrmBlank)
        ' Prescriptions alone brings in the row but leaves its Acute column null.
        Assert.That(IsDBNull(Main.PrescribingHistory.Rows(0)("Acute")))
        Main.LoadDemographics = True : Main.LoadPracticeInfo = True : Main.Repeats = True
        Main.OpenRecord()
        Main.LoadHistory(New FrmBlank)
        Assert.That(FrmBlank.p.Address1, [Is].EqualTo("1 High Street"))
        Assert.That(FrmBlank.p.SeenByClinician.Name, [Is].EqualTo("Dr A Jones"))
        Assert.That(Main.PracticeName, [Is].EqualTo("Kirkton Medical Practice"))
        ' Turning Repeats on, along with the demographics and practice flags, fills Acute as True
        ' for the prescription added with True.
        Assert.That(Main.PrescribingHistory.Rows(0)("Acute"), [Is].True)
        ' The flags are turned back off so later tests do not inherit them.
        Main.LoadDemographics = False : Main.LoadPracticeInfo = False : Main.Repeats = False
    End Sub

    <Test>
    Public Sub SavingFilesTheTickedItemsOnce()
        Dim r = NewRecord()
        Using f = Open(New FrmDrugMisuse)
            ' The picker's date, not Today, becomes each filed item's StartDate.
            f.DateTimePicker1.Value = #12/1/2026#
            f.RCWeekly.Value = 1
            f.RCWeekly.vText = "30"
            f.RCSafeSex.Value = 1
            f.RCSafeSex.Extension = "leaflet given"
            f.RCHIVTest.Value = 1
            ' Ticking and then unticking the HIV test must leave it out of the save.
            f.RCHIVTest.Value = 0
            ' Choose selects option 1 of the hepatitis B control, which is filed with the term ID
            ' checked below.
            Choose(f.RcCHepB, 1)
            f.ToolStripButton6.PerformClick()
            Assert.That(f.IsDisposed)
        End Using
        Dim weekly = Filed(r, "136..")
        Assert.That(weekly.Length, [Is].EqualTo(1))
        ' The typed text "30" is filed as the number 30, with U/week as its units.
        Assert.That(weekly(0)("Value"), [Is].EqualTo(30))
        Assert.That(weekly(0)("Units"), [Is].EqualTo("U/week"))
        Assert.That(weekly(0)("StartDate"), [Is].EqualTo(#12/1/2026#))
        Assert.That(weekly(0)("Clinician"), [Is].EqualTo("Dr A Jones"))
        ' The filed text is "Safe sex" followed by the typed extension.
        Assert.That(Filed(r, "8CA..")(0)("ReadCodeMeaningExtension"), [Is].EqualTo("Safe sex leaflet given"))
        Assert.That(Filed(r, "65F1.")(0)("RCtermID"), [Is].EqualTo("00eV4"))
        Assert.That(Filed(r, "43d5.").Length, [Is].EqualTo(0))
        ' Exactly three history rows exist, so each ticked item was filed once and nothing else
        ' was added.
        Assert.That(Reread(r).History.Rows.Count, [Is].EqualTo(3))
    End Sub

    <Test>
    Public Sub CancelAndClosingFileNothing()
        Dim r = NewRecord()
        Dim f = Open(New FrmDrugMisuse)
        f.RCWeekly.Value = 1
        ' Neither ToolStripButton7 nor closing the window files anything, so the reread record
        ' stays empty.
        f.ToolStripButton7.PerformClick()
        Assert.That(f.IsDisposed)
        f = Open(New FrmDrugMisuse)
        f.RCWeekly.Value = 1
        f.Close()
        Assert.That(Reread(r).History.Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub StatusWordsMarkAndBackRestoresTheRecordedMark()
        Dim r = NewRecord()
        AddHistory(r, "136..", "Alcohol consumption", "", #3/2/2026#)
        Using f = Open(New FrmDrugMisuse)
            ' Status words are matched regardless of case, as "pass", "FAIL" and "back" show.
            f.GetStatus(f.RCOpiate, f.LblDefault)
            f.ChangeStatus("pass", f.RCOpiate, f.LblDefault)
            Assert.That(Mark(f.RCOpiate), [Is].EqualTo("Pass"))
            f.ChangeStatus("FAIL", f.RCOpiate, f.LblDefault)
            Assert.That(Mark(f.RCOpiate), [Is].EqualTo("Fail"))
            f.ChangeStatus("Unknown", f.RCOpiate, f.LblDefault)
            Assert.That(Mark(f.RCOpiate), [Is].EqualTo("Unknown"))
            f.GetStatus(f.RCOpiate, f.LblDefault)
            f.ChangeStatus("Back", f.RCOpiate, f.LblDefault)
            ' Back on the unrecorded opiate item leaves no status image.
            Assert.That(f.RCOpiate.LblStatus.Image, [Is].Null)
            Dim recorded = f.RCWeekly.LblStatus.Image
            f.GetStatus(f.RCWeekly, f.LblDefault)
            f.ChangeStatus("Fail", f.RCWeekly, f.LblDefault)
            f.ChangeStatus("back", f.RCWeekly, f.LblDefault)
            ' Back on the recorded weekly item restores the very same image object it had before.
            Assert.That(f.RCWeekly.LblStatus.Image, [Is].SameAs(recorded))
            f.ChangeStatus("back", f.RCSmoker, f.LblDefault)
            ' RCSmoker had no GetStatus call first, and Back leaves it with no image.
            Assert.That(f.RCSmoker.LblStatus.Image, [Is].Null)
        End Using
    End Sub

    <Test>
    Public Sub PopupFlagsRoundTripThroughTheRecord()
        Dim r = NewRecord()
        Main.OpenRecord()
        ' A fresh record reads the flag as "0".
        Assert.That(gpasscode.GetPatientFlag(FrmBlank.p, "DrugMisuseFlag"), [Is].EqualTo("0"))
        ' SetPatientFlag returns True and writes to the file, which Reread confirms. Reopening the
        ' record then reads "1".
        Assert.That(gpasscode.SetPatientFlag(FrmBlank.p, "DrugMisuseFlag", "1"))
        Assert.That(Reread(r).GetFlag("DrugMisuseFlag"), [Is].EqualTo("1"))
        Main.OpenRecord()
        Assert.That(gpasscode.GetPatientFlag(FrmBlank.p, "DrugMisuseFlag"), [Is].EqualTo("1"))
    End Sub

    <Test>
    Public Sub PopArray3KeepsTheNewestEntryOfAPrefixCode()
        Using f As New FrmBlank
            ' The arguments after the text are prefixes. A code that starts with any one of them
            ' claims the row.
            f.PopArray3(1, "E1121", "Diagnosis", #1/5/2025#, "first", "E112", "", "", "", "", "", "", "")
            ' E1131 does not start with E112, wherever that prefix sits, so row 1 keeps "first".
            f.PopArray3(1, "E1131", "Diagnosis", #1/6/2025#, "other code", "", "E112", "", "", "", "", "", "")
            ' A matching code with an older date, 4 January against 5 January, does not replace
            ' the row.
            f.PopArray3(1, "E1122", "Diagnosis", #1/4/2025#, "older", "E112", "", "", "", "", "", "", "")
            ' An empty code never matches.
            f.PopArray3(1, "", "Diagnosis", #1/7/2025#, "no code", "", "", "", "", "", "", "", "")
            f.PopArray3(2, "E1", "Review", #1/7/2025#, "short code", "E112", "", "", "", "", "", "", "")
            ' The date #1/5/2025# is 5 January and is stored as 05/01/2025.
            Assert.That({f.GridArray3(1, 0), f.GridArray3(1, 1), f.GridArray3(1, 2), f.GridArray3(1, 3)}, [Is].EqualTo({"Diagnosis", "05/01/2025", "first", "E1121"}))
            ' "E1" is shorter than the prefix E112, so row 2 gets no date.
            Assert.That(f.GridArray3(2, 1), [Is].EqualTo(""))
            ' S640111 matches the first prefix, S6401. Its date of 8 January is newer than 5
            ' January, so it replaces E1121 in row 1.
            f.PopArray3(1, "S640111", "Diagnosis", #1/8/2025#, "newer", "S6401", "E112", "", "", "", "", "", "")
            Assert.That(f.GridArray3(1, 3), [Is].EqualTo("S640111"))
        End Using
    End Sub

End Class
