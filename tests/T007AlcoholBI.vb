Imports hi_new_alcbi

<TestFixture>
Public Class T007AlcoholBI

    ''' <summary>Clicks FAST answers as the user does: the click handler acts on the focused button.</summary>
    Private Shared Sub Answer(ByVal ParamArray answers() As RadioButton)
        For Each rb As RadioButton In answers
            rb.Focus()
            rb.PerformClick()
        Next
    End Sub

    <Test>
    Public Sub OpensWithHistoryAndSummaryMarks()
        Dim r = NewRecord()
        ' #3/2/2026# is 2 March, earlier than the FAST screen on 4 March, so the screening counts.
        ' The last AddHistory argument passes a numeric value.
        AddHistory(r, "9O13.", "Combined opport+cohort screen", "", #3/2/2026#)
        AddHistory(r, "9k16.", "Alcohol screen - FAST completd", "", #3/4/2026#, 5)
        AddHistory(r, "136V.", "Alcohol units per week", "", #3/4/2026#, 30)
        Using f = Open(New FrmAlc_BI)
            Assert.That(f.Text, Does.StartWith("(Alcohol BI) Alex Sample"))
            Assert.That(f.TreeView1.Nodes.Find("FASTG", True), Has.Length.EqualTo(1))
            Assert.That(f.Histgrid.Rows.Count, [Is].EqualTo(3))
            ' GridArray3 is indexed as (row, column). Row 5, column 3 holds the weekly-units code.
            Assert.That(f.GridArray3(5, 3), [Is].EqualTo("136V."))
            ' RCSign passes from the 9O13. entry. No brief intervention is recorded, so the BI
            ' group shows Fail.
            Assert.That({Mark(f.RCSign), Seen(f.RCScreening), Seen(f.RCBI)}, [Is].EqualTo({"Pass", "Pass", "Fail"}))
        End Using
    End Sub

    <Test>
    Public Sub ScreeningBeforeTheSign74DateFails()
        Dim r = NewRecord()
        ' Here 9O13. is dated 10 March and the FAST screen 1 March, so the screen predates it. Row
        ' 2 of GridArray3 stays empty and screening fails.
        AddHistory(r, "9O13.", "Combined opport+cohort screen", "", #3/10/2026#)
        AddHistory(r, "9k16.", "Alcohol screen - FAST completd", "", #3/1/2026#, 5)
        Using f = Open(New FrmAlc_BI)
            Assert.That(f.GridArray3(2, 1), [Is].Empty)
            Assert.That(Mark(f.RCScreening), [Is].EqualTo("Fail"))
        End Using
    End Sub

    <Test>
    Public Sub FastAnswersGiveTheScore()
        NewRecord()
        Using f = Open(New FrmAlc_BI)
            ' RadioButton3 and RadioButton10 together score 6, which is reported as Positive and
            ' copied into RCFast's text.
            Answer(f.RadioButton3, f.RadioButton10)
            Assert.That(f.LblResult.Text, [Is].EqualTo("6 - Positive"))
            Assert.That(f.RCFast.vText, [Is].EqualTo("6"))
        End Using
    End Sub

    <Test>
    Public Sub FastScoreLeavesOutAnswersQuestion1Disables()
        NewRecord()
        Using f = Open(New FrmAlc_BI)
            ' Clicking RadioButton1 last brings the score to 0, so the earlier answers are no
            ' longer counted.
            Answer(f.RadioButton3, f.RadioButton10, f.RadioButton1)
            Assert.That(f.LblResult.Text, [Is].EqualTo("0 - Negative"))
            Assert.That(f.RCFast.vText, [Is].EqualTo("0"))
        End Using
    End Sub

    <Test>
    Public Sub FirstScreeningTickPassesAndOffersSign74()
        NewRecord()
        Using f = Open(New FrmAlc_BI)
            ' Answering replies Yes to the single prompt. Its text names SIGN 74, and the Yes
            ' reply ticks RCSign.
            Dim shown = Answering(Sub() f.RCScreenDec.Value = 1, DialogResult.Yes)
            Assert.That(shown.Single(), Does.Contain("SIGN 74"))
            Assert.That(f.RCSign.Value, [Is].EqualTo(1))
            Assert.That(Mark(f.RCScreening), [Is].EqualTo("Pass"))
            ' Unticking the screening decision returns RCScreening to Fail.
            f.RCScreenDec.Value = 0
            Assert.That(Mark(f.RCScreening), [Is].EqualTo("Fail"))
        End Using
    End Sub

    <Test>
    Public Sub BIGroupAsksNothingWhenSign74IsRecorded()
        Dim r = NewRecord()
        AddHistory(r, "9O13.", "Combined opport+cohort screen", "", #3/2/2026#)
        Using f = Open(New FrmAlc_BI)
            ' With 9O13. already recorded, ticking a BI option raises no prompt at all, and the BI
            ' group passes.
            Assert.That(Answering(Sub() f.RCBIOther.Value = 1, DialogResult.No), [Is].Empty)
            Assert.That(Mark(f.RCBI), [Is].EqualTo("Pass"))
        End Using
    End Sub

    <Test>
    Public Sub ConsumptionIsFiledAndShownOnReopening()
        Dim r = NewRecord()
        Using f = Open(New FrmAlc_BI)
            ' The consumption dialog takes 20 units weekly and 6 units daily, and save files 136..
            ' with the value 20.
            WithDialog(Of FrmAlc_Consumption)(Sub() f.BtnAlcConsumption.PerformClick(),
                Sub(d)
                    d.RCWeekly.Value = 1
                    d.RCWeekly.vText = "20"
                    d.RCDaily.Value = 1
                    d.RCDaily.vText = "6"
                    d.BtnOK.PerformClick()
                End Sub)
            f.ToolStripButton6.PerformClick()
        End Using
        Assert.That(Filed(r, "136..")(0)("Value"), [Is].EqualTo(20))
        Using f = Open(New FrmAlc_BI)
            ' On reopening, rows 4 and 5 of GridArray3 hold the daily 136X. code and the weekly
            ' 136.. code, with the units text in column 2.
            Assert.That({f.GridArray3(4, 3), f.GridArray3(5, 3)}, [Is].EqualTo({"136X.", "136.."}))
            Assert.That({f.GridArray3(4, 2), f.GridArray3(5, 2)}, [Is].EqualTo({"6 U/day", "20 U/week"}))
        End Using
    End Sub

    <Test>
    Public Sub GuidanceLinksOpenInTheBrowser()
        NewRecord()
        Using f = Open(New FrmAlc_BI)
            ' The FAST node opens the units leaflet, and BtnSign74 opens the SIGN annex.
            Assert.That(Browsed(Sub() ClickNode(f.TreeView1, "FAST")), Does.Contain("gen_fast_units.pdf"))
            Assert.That(Browsed(Sub() f.BtnSign74.PerformClick()), Does.Contain("74/annex2.html"))
        End Using
    End Sub

    <Test>
    Public Sub SaveFilesTickedCodesAndTheFastScore()
        Dim r = NewRecord()
        AddHistory(r, "9O13.", "Combined opport+cohort screen", "", #3/2/2026#)
        Using f = Open(New FrmAlc_BI)
            ' RadioButton4 alone scores 3, and with RCFast ticked that score is filed as the value
            ' of 9k16..
            Answer(f.RadioButton4)
            f.RCFast.Value = 1
            f.RCBICompleted.Value = 1
            f.ToolStripButton6.PerformClick()
        End Using
        Assert.That(Filed(r, "9k16.")(0)("Value"), [Is].EqualTo(3))
        Assert.That(Filed(r, "9k1A."), Has.Length.EqualTo(1))
    End Sub

End Class
