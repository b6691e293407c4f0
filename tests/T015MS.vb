Imports cyreza
Imports garbevia

<TestFixture>
Public Class T015MS

    <Test>
    Public Sub OpensWithTreeAndTheFlagsButton()
        NewRecord()
        Using f = Open(New FrmMS)
            ' The title starts with the condition in brackets and then the patient's name; only
            ' the start is checked.
            Assert.That(f.Text, Does.StartWith("(Multiple Sclerosis) Alex Sample"))
            Assert.That(f.TreeView1.Nodes.Find("Screening", True).Single().FullPath, [Is].EqualTo("Summary\Documentation\Depression Screening Info"))
            ' The enable and disable buttons are shown one at a time. On a fresh record the enable
            ' button is the one offered, and it stays that way until a claim is made or the flag
            ' is set.
            Assert.That(f.BtnEnable.Visible And Not f.BtnDisable.Visible)
        End Using
    End Sub

    <Test>
    Public Sub ShowsHistoryAndThePaymentSummary()
        ' Of the three entries, only the first two carry codes the form reads, so the history grid
        ' shows two rows.
        Dim r = NewRecord()
        AddHistory(r, "F20..", "Multiple sclerosis", "", #4/10/2019#)
        AddHistory(r, "2B71.", "Visual acuity", "6/6", #6/12/2025#)
        AddHistory(r, "9N0..", "Not an MS code", "", #6/12/2025#)
        Using f = Open(New FrmMS)
            Assert.That(f.Histgrid.Rows.Count, [Is].EqualTo(2))
            ' The summary grid has eight rows although only two entries match, so its row count
            ' does not follow the number of history entries.
            Assert.That(f.HistGridX.Rows.Count, [Is].EqualTo(8))
            ' The summary pairs a label with a date in day/month/year form. The literal
            ' #4/10/2019# is 10 April 2019, which is shown as 10/04/2019.
            Assert.That(f.HistGridX.Rows(2).Cells(1).Value & " " & f.HistGridX.Rows(2).Cells(2).Value, [Is].EqualTo("Diagnosis 10/04/2019"))
            Assert.That(f.HistGridX.Rows(4).Cells(3).Value, [Is].EqualTo("Visual acuity"), "row 4 shows the description")
            ' Row 3 carries the screening label even though no screening entry was added.
            Assert.That(f.HistGridX.Rows(3).Cells(1).Value, [Is].EqualTo("Depression screening"))
        End Using
    End Sub

    <Test>
    Public Sub EsClaimRatesTheAnnualItemsAndSetsTheFlag()
        Dim r = NewRecord()
        ' Dates are taken relative to Today so the pass and fail results do not drift over time.
        ' Two months back falls inside the year; two years back does not.
        AddHistory(r, "6896.", "Depression screening", "", Today.AddMonths(-2))
        AddHistory(r, "8CS1.", "Care plan agreed", "", Today.AddYears(-2))
        Using f = Open(New FrmMS)
            ' Setting RCES to 1 rates each annual item by how old its last entry is. It also
            ' writes MSFlag to the record file, which Reread reads back independently of the open
            ' form.
            f.RCES.Value = 1
            Assert.That(Mark(f.RCDepScreening), [Is].EqualTo("Pass"), "within the year")
            Assert.That(Mark(f.RCCarePlan), [Is].EqualTo("Fail"), "over a year ago")
            Assert.That(Mark(f.RCMS), [Is].EqualTo("Fail"), "never recorded")
            Assert.That(Reread(r).GetFlag("MSFlag"), [Is].EqualTo("1"))
            ' Ticking an item by hand turns its earlier date-based fail into a pass.
            f.RCCarePlan.Value = 1
            Assert.That(Mark(f.RCCarePlan), [Is].EqualTo("Pass"))
            ' Each button writes the flag straight to the record and swaps which of the pair is
            ' visible.
            f.BtnDisable.PerformClick()
            Assert.That(Reread(r).GetFlag("MSFlag"), [Is].EqualTo("0"))
            Assert.That(f.BtnEnable.Visible And Not f.BtnDisable.Visible)
            f.BtnEnable.PerformClick()
            Assert.That(Reread(r).GetFlag("MSFlag"), [Is].EqualTo("1"))
        End Using
    End Sub

    <Test>
    Public Sub HospitalDateTicksTheAppointmentAndUntickingClearsIt()
        NewRecord()
        Using f = Open(New FrmMS)
            ' A hospital date three days back is enough to tick the appointment item.
            f.DTPickerHosp.Value = Today.AddDays(-3)
            Assert.That(f.RCHosp.Value, [Is].EqualTo(1))
            f.RCHosp.Value = 0
            Assert.That(f.RCHosp.Value, [Is].EqualTo(0))
            ' Unticking puts the picker back to the consultation date. Only the date parts are
            ' compared, so any time of day on either value is ignored.
            Assert.That(f.DTPickerHosp.Value.Date, [Is].EqualTo(Main.DateConsult.Date))
        End Using
    End Sub

    <Test>
    Public Sub ViewsTheScripts()
        Dim r = NewRecord()
        AddPrescription(r, "08020400", "Interferon beta-1a injection", #11/11/2025#)
        Using f = Open(New FrmMS)
            ClickNode(f.TreeView1, "Liaisons")
            ' Shown presses the button, takes the FrmHistGrid it opens and reads column 1 of every
            ' row. The one prescription added must be the only name listed.
            Dim rows = Shown(Sub() f.BtnScripts.PerformClick(), Function(g As FrmHistGrid) g.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(x) x.Cells(1).Value).ToList())
            Assert.That(rows, [Is].EqualTo({"Interferon beta-1a injection"}))
        End Using
    End Sub

    <Test>
    Public Sub NavigatesByTreeAndSummaryRowAndOpensTheScreeningDocument()
        NewRecord()
        Using f = Open(New FrmMS)
            ClickNode(f.TreeView1, "Diagnosis")
            ' Each choice leaves exactly one tab page in the control. The Diagnosis node shows
            ' TabPage4 and summary row 5 shows TabPage2.
            Assert.That(f.TabControl1.TabPages.Cast(Of TabPage), [Is].EqualTo({f.TabPage4}))
            ClickCell(f.HistGridX, 5)
            Assert.That(f.TabControl1.TabPages.Cast(Of TabPage), [Is].EqualTo({f.TabPage2}))
            ' The Screening node opens a document rather than a tab page. Browsed returns its
            ' path.
            Assert.That(Browsed(Sub() ClickNode(f.TreeView1, "Screening")), Does.EndWith("dep_screening.pdf"))
        End Using
    End Sub

    <Test>
    Public Sub FilesTheTickedCodesOnSave()
        Dim r = NewRecord()
        Using f = Open(New FrmMS)
            f.RCSocial.Value = 1
            f.DTPickerHosp.Value = #3/1/2026#
            ' ToolStripButton6 saves. The record is checked only after the Using block ends, so
            ' the form has been disposed by then.
            f.ToolStripButton6.PerformClick()
        End Using
        Assert.That(Filed(r, "8H75.").Length, [Is].EqualTo(1))
        ' The picked hospital date #3/1/2026#, which is 1 March, is filed under its code as the
        ' text 01/03/2026.
        Assert.That(Filed(r, "6612.").Single()("ReadCodeMeaningExtension"), [Is].EqualTo("01/03/2026"))
    End Sub

End Class
