Imports hi_AlcUsers

<TestFixture>
Public Class T009AlcUsers

    ''' <summary>
    ''' Builds a record from (code, days back) pairs. A 661M. entry gets the extension "Plan i",
    ''' where i is the pair's index in the array; for example, the second pair gives "Plan 2".
    ''' </summary>
    Private Shared Function Episode(ByVal ParamArray rows() As Object) As NewGpass.Record
        Dim r = NewRecord()
        For i As Integer = 0 To rows.Length - 1 Step 2
            ' rows holds Objects, so the code comparison and the negation rely on late binding.
            ' The days are negated to count back from Today.
            AddHistory(r, rows(i), "", If(rows(i) = "661M.", "Plan " & i, ""), Today.AddDays(-rows(i + 1)))
        Next
        Return r
    End Function

    <Test>
    Public Sub OpensWithPopupButtonsFromTheFlag()
        Dim r = NewRecord()
        r.SetFlag("AlcUserFlag", "1")
        Using f = Open(New AlcUsers)
            Assert.That(f.Text, Does.StartWith("(Alcohol Users) Alex Sample"))
            Assert.That(f.TreeView1.Nodes.Find("Counselling", True), Has.Length.EqualTo(1))
            Assert.That({f.BtnEnable.Visible, f.BtnDisable.Visible}, [Is].EqualTo({False, True}))
        End Using
    End Sub

    <Test>
    Public Sub CurrentEpisodeShowsItsPlansAndSummary()
        ' The service starts 60 days back, plan and units are 30 days back, and 6782. is 20 days
        ' back. The 20-day entry is the newest, so it is on row 0 of the history grid.
        Episode("9k1..", 60, "661M.", 30, "136..", 30, "6782.", 20)
        Using f = Open(New AlcUsers)
            Assert.That(f.Histgrid.Rows(0).Cells(0).Value, [Is].EqualTo(Today.AddDays(-20)))
            Assert.That(f.LblEpisodes.Text, Does.StartWith("The following data should be recorded"))
            ' The plan at array index 2 shows as "Plan 2" in the plans grid, and the units entry
            ' from 30 days back fills summary row 3.
            Assert.That(f.DataGridView1.Rows(2).Cells(2).Value, [Is].EqualTo("Plan 2"))
            Assert.That(f.HistGridX.Rows(3).Cells(2).Value, [Is].EqualTo(Today.AddDays(-30).ToShortDateString()))
            Assert.That(f.RCOnES.Enabled)
        End Using
    End Sub

    <Test>
    Public Sub RecommencedEpisodeIsExtended()
        ' With two 9k1.. entries, 400 and 30 days back, row 1 keeps the earlier date and notes
        ' that the episode was extended.
        Episode("9k1..", 400, "9k1..", 30, "661M.", 10)
        Using f = Open(New AlcUsers)
            Assert.That(f.HistGridX.Rows(1).Cells(2).Value, [Is].EqualTo(Today.AddDays(-400).ToShortDateString()))
            Assert.That(f.HistGridX.Rows(1).Cells(3).Value, Does.StartWith("Episode of care was extended"))
        End Using
    End Sub

    <Test>
    Public Sub EpisodeOlderThan12MonthsAsksToExtend()
        ' A start 400 days back with no restart is more than 12 months old. The label asks to
        ' extend, and the commence item is relabelled and failed.
        Episode("9k1..", 400, "661M.", 10)
        Using f = Open(New AlcUsers)
            Assert.That(f.LblEpisodes.Text, Does.Contain("more than 12 months old"))
            Assert.That(f.RCOnES.Caption, [Is].EqualTo("Re-enter E.S commenced (to extend episode)"))
            Assert.That(Mark(f.RCOnES), [Is].EqualTo("Fail"))
        End Using
    End Sub

    ''' <summary>
    ''' Two inactive cases: a start 340 days back with no plan, and a plan 336 days back after a
    ''' start 400 days back. Both go more than 335 days without a plan.
    ''' </summary>
    <TestCase("9k1..", 340, "", 0)>
    <TestCase("9k1..", 400, "661M.", 336)>
    Public Sub NoPlanFor335DaysIsInactive(ByVal code1 As String, ByVal days1 As Integer, ByVal code2 As String, ByVal days2 As Integer)
        ' An empty code2 passes a single pair to Episode.
        If code2 = "" Then Episode(code1, days1) Else Episode(code1, days1, code2, days2)
        Using f = Open(New AlcUsers)
            Assert.That(f.LblEpisodes.Text, Does.Contain("marked as inactive"))
            ' An inactive episode disables the commence item and fails completion.
            Assert.That(f.RCOnES.Enabled, [Is].False)
            Assert.That(Mark(f.RCOffES), [Is].EqualTo("Fail"))
        End Using
    End Sub

    <Test>
    Public Sub CommencingAfterACompletedEpisodeMarksWhatIsRequired()
        ' 9k12. 50 days back ends the earlier episode, so commencing again fails units, plan and
        ' diagnosis until each is recorded.
        Dim r = Episode("9k1..", 100, "9k12.", 50)
        Using f = Open(New AlcUsers)
            ClickNode(f.TreeView1, "ES")
            f.RCOnES.Value = 1
            Assert.That({Mark(f.RCOnES), Mark(f.RCUnits), Mark(f.RCPlan), Seen(f.RCDiagnosis)}, [Is].EqualTo({"Pass", "Fail", "Fail", "Fail"}))
            ClickNode(f.TreeView1, "Management")
            ' The detox group on the Management page is also failed.
            Assert.That(Seen(f.RCDetox), [Is].EqualTo("Fail"))
            Assert.That({Reread(r).GetFlag("AlcUserFlag"), f.BtnDisable.Visible}, [Is].EqualTo({"1", True}))
            f.RCUnits.Value = 1
            Assert.That(Mark(f.RCUnits), [Is].EqualTo("Pass"))
            ' Unticking the commence item stores the flag as "0" and shows the enable button.
            f.RCOnES.Value = 0
            Assert.That({Reread(r).GetFlag("AlcUserFlag"), f.BtnEnable.Visible}, [Is].EqualTo({"0", True}))
        End Using
    End Sub

    <Test>
    Public Sub CompletingTheEpisodeClearsTheFlagUntilUnticked()
        Dim r = Episode("9k1..", 60, "661M.", 30)
        r.SetFlag("AlcUserFlag", "1")
        Using f = Open(New AlcUsers)
            ' Ticking completion stores "0", and unticking it restores "1".
            f.RCOffES.Value = 1
            Assert.That({Mark(f.RCOffES), Reread(r).GetFlag("AlcUserFlag")}, [Is].EqualTo({"Pass", "0"}))
            f.RCOffES.Value = 0
            Assert.That({Reread(r).GetFlag("AlcUserFlag"), f.BtnDisable.Visible}, [Is].EqualTo({"1", True}))
        End Using
    End Sub

    <Test>
    Public Sub PopupButtonsSetTheFlag()
        Dim r = NewRecord()
        Using f = Open(New AlcUsers)
            ' The buttons store the flag on the record and swap which button is visible.
            f.BtnEnable.PerformClick()
            Assert.That({Reread(r).GetFlag("AlcUserFlag"), f.BtnDisable.Visible}, [Is].EqualTo({"1", True}))
            f.BtnDisable.PerformClick()
            Assert.That(Reread(r).GetFlag("AlcUserFlag"), [Is].EqualTo("0"))
        End Using
    End Sub

    <Test>
    Public Sub InformationBoxesAndLinks()
        NewRecord()
        Using f = Open(New AlcUsers)
            ' Shown captures the InformationBox that the link opens and returns its heading.
            Dim heading = Shown(Of InformationBox, String)(Sub() Raise(f.LblTrigger, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.LblTrigger.Links(0))), Function(d) d.Text)
            Assert.That(heading, [Is].EqualTo("Enhanced Service claims?"))
            Assert.That(Browsed(Sub() ClickNode(f.TreeView1, "Detox")), Does.Contain("detox_regime.pdf"))
        End Using
    End Sub

    <Test>
    Public Sub CompletedRowOpensThePageWithESCompleted()
        NewRecord()
        Using f = Open(New AlcUsers)
            ' Summary row 5 opens the page that holds RCOffES.
            ClickCell(f.HistGridX, 5)
            Assert.That(f.TabControl1.TabPages(0).Contains(f.RCOffES))
        End Using
    End Sub

    <Test>
    Public Sub SaveFilesTickedCodesOnTheConsultationDate()
        Dim r = NewRecord()
        Using f = Open(New AlcUsers)
            ' The picker date becomes the StartDate of the saved entries, here three days back.
            f.DateTimePicker1.Value = Today.AddDays(-3)
            f.RCPlan.Value = 1
            ' The units text is set before the tick and is filed as the numeric value 30.
            f.RCUnits.vText = "30"
            f.RCUnits.Value = 1
            f.ToolStripButton6.PerformClick()
        End Using
        Assert.That(Filed(r, "661M.")(0)("StartDate"), [Is].EqualTo(Today.AddDays(-3)))
        Assert.That(Filed(r, "136..")(0)("Value"), [Is].EqualTo(30))
    End Sub

End Class
