Imports renvidor

''' <summary>
''' Each test builds a fresh record with NewRecord and opens FrmPolypharmacy on it inside Using.
''' Save tests check what Filed finds on the record only after the Using block has closed the form.
''' </summary>
<TestFixture>
Public Class T005Polypharmacy

    <Test>
    Public Sub OpensWithItsTreeAndTheSevenExceptionLists()
        NewRecord()
        Using f = Open(New FrmPolypharmacy)
            ' The caption is expected to hold the three bracketed area names, followed by the
            ' sample patient's name and number.
            Assert.That(f.Text, [Is].EqualTo("(Care Home / ACPA / Polypharmacy) Alex Sample - 0101701234"))
            ' The root node's five children are compared in order, so reordering the tree fails
            ' this assertion.
            Assert.That(f.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text), [Is].EqualTo({"Older Patients in Care Homes", "Polypharmacy", "Anticipatory Care", "History", "Documentation/Links"}))
            ' The seven exception lists are checked by item count: the anticoagulant list holds 9
            ' entries and each of the others holds 5.
            Assert.That({f.RcCAspirin, f.RcCAnticoag, f.RcCClopid, f.RcCDipyr, f.RcCBBlockers, f.RcCACE, f.RcCAngio}.Select(Function(c) c.rclist.Count), [Is].EqualTo({5, 9, 5, 5, 5, 5, 5}))
        End Using
    End Sub

    <Test>
    Public Sub ListsTheHistoryAndFillsTheThreeSummaries()
        Dim r = NewRecord()
        ' VB date literals are month/day/year, so #9/1/2026# is 1 September 2026 and is expected
        ' to show as "01/09/2026".
        AddHistory(r, "8B36.", "Polypharmacy", "Over 10 items", #9/1/2026#)
        AddHistory(r, "8CMM.", "Has anticipatory care plan", "", #10/1/2026#)
        AddHistory(r, "13FX.", "Lives in care home", "", #5/1/2026#)
        Using f = Open(New FrmPolypharmacy)
            Assert.That(f.Histgrid.Rows.Count, [Is].EqualTo(3))
            ' DataGridView indexers take (column, row). Column 2 of row 1 holds the 8B36. date and
            ' column 3 holds its extension text.
            Assert.That({f.HistGridX(2, 1).Value, f.HistGridX(3, 1).Value}, [Is].EqualTo({"01/09/2026", "Over 10 items"}))
            ' HistGridA holds the 8CMM. date on row 1 and the care-home text on row 2, so 13FX.
            ' appears here as well as in HistGridO.
            Assert.That({f.HistGridA(2, 1).Value, f.HistGridA(3, 2).Value}, [Is].EqualTo({"01/10/2026", "Lives in care home"}))
            Assert.That(f.HistGridO(2, 1).Value, [Is].EqualTo("01/05/2026"))
            ' The grid is focused before the cell click, as a user's click would do. Row 1 of
            ' HistGridO is then expected to bring TabPage6 to the front.
            f.HistGridO.Focus()
            ClickCell(f.HistGridO, 1, 1)
            Assert.That(f.TabControl1.TabPages(0), [Is].SameAs(f.TabPage6))
            ' With 13FX. in the history, the care-home label is expected to be visible once the
            ' ACPA page is open.
            ClickNode(f.TreeView1, "ACPA")
            Assert.That(f.LblCareHome.Visible)
        End Using
    End Sub

    <Test>
    Public Sub ListsEachRepeatOfTheLast183DaysOnceAndCountsThemRedPastTen()
        Dim r = NewRecord()
        ' Ten distinct repeats, dated 1 to 10 days back.
        For i = 1 To 10
            AddPrescription(r, "0212", "Drug " & i, Today.AddDays(-i))
        Next
        ' A second Drug 1 issue 30 days back must not add a row. Only the newest date, one day
        ' back, is listed for it.
        AddPrescription(r, "0212", "Drug 1", Today.AddDays(-30))
        ' 183 days back is still inside the window and 184 falls outside it. The issue flagged
        ' True is not listed either, so 11 rows remain: Drug 1 to Drug 11.
        AddPrescription(r, "0212", "Drug 11", Today.AddDays(-183))
        AddPrescription(r, "0212", "Old drug", Today.AddDays(-184))
        AddPrescription(r, "0501", "Acute drug", Today, True)
        Using f = Open(New FrmPolypharmacy)
            Assert.That(f.DrugGrid.Rows.Cast(Of DataGridViewRow).Select(Function(row) row.Cells(0).Value), Has.Exactly(1).EqualTo(Today.AddDays(-1).ToShortDateString() & " Drug 1"))
            Assert.That(f.DrugGrid.Rows.Count, [Is].EqualTo(11))
            Assert.That(f.LblDrugCount.Text, [Is].EqualTo("11 repeat presciptions have been found."))
            ' Eleven is more than ten, so the count label turns red.
            Assert.That(f.LblDrugCount.ForeColor, [Is].EqualTo(Color.Red))
        End Using
    End Sub

    <Test>
    Public Sub SaveFilesStoppedAndModifiedDrugsAndListsTheContinuedOnTheReviewOnce()
        Dim r = NewRecord()
        AddPrescription(r, "0212", "Simvastatin 40mg tablets", Today.AddDays(-4))
        AddPrescription(r, "0204", "Atenolol 50mg tablets", Today.AddDays(-3))
        AddPrescription(r, "0206", "Amlodipine 5mg tablets", Today.AddDays(-2))
        AddPrescription(r, "0601", "Metformin 500mg tablets", Today.AddDays(-1))
        Using f = Open(New FrmPolypharmacy)
            ' The Review node and BtnDrugs are expected to leave TabPage3, which holds the drug
            ' grid, in front.
            ClickNode(f.TreeView1, "Review")
            f.BtnDrugs.Focus()
            f.BtnDrugs.PerformClick()
            Assert.That(f.TabControl1.TabPages(0), [Is].SameAs(f.TabPage3))
            ' Rows run newest first, so row 3 is Simvastatin (4 days back) and row 0 is Metformin
            ' (1 day back). A column 1 tick files 66R7., column 2 files 66R5., and column 3 joins
            ' the drug into a single 66RZ. entry.
            Tick(f.DrugGrid, 3, 1, "No valid indication")
            Tick(f.DrugGrid, 2, 2, "Poorly tolerated in frail")
            Tick(f.DrugGrid, 1, 3)
            ' Row 1 is ticked before row 0, yet the filed text lists Metformin first, so continued
            ' drugs follow grid order, not tick order.
            Tick(f.DrugGrid, 0, 3)
            f.ToolStripButton6.PerformClick()
        End Using
        ' The reason placed in column 4 is appended to the drug name after " - ".
        Assert.That(Filed(r, "66R7.").Select(Function(e) e("ReadCodeMeaningExtension")), [Is].EqualTo({"Simvastatin 40mg tablets - No valid indication"}))
        Assert.That(Filed(r, "66R5.").Select(Function(e) e("ReadCodeMeaningExtension")), [Is].EqualTo({"Atenolol 50mg tablets - Poorly tolerated in frail"}))
        Assert.That(Filed(r, "66RZ.").Select(Function(e) e("ReadCodeMeaningExtension")), [Is].EqualTo({"Drugs continued - Metformin 500mg tablets; Amlodipine 5mg tablets"}))
    End Sub

    <Test>
    Public Sub AddingToTheRegisterMarksReviewAndStudyAndFilesTheReason()
        Dim r = NewRecord()
        Using f = Open(New FrmPolypharmacy)
            ' Ticking the register item alone leaves the review and study items marked Fail until
            ' they too are ticked.
            f.RCOnES.Value = 1
            Assert.That({Mark(f.RCOnES), Mark(f.RCReview), Mark(f.RCStudy)}, [Is].EqualTo({"Pass", "Fail", "Fail"}))
            f.RCReview.Value = 1
            f.RCStudy.Value = 1
            Assert.That({Mark(f.RCReview), Mark(f.RCStudy)}, [Is].EqualTo({"Pass", "Pass"}))
            ' Index 2 of the reason list supplies the text appended to the 8B36.11 entry.
            f.CmboRegisterReason.SelectedIndex = 2
            f.ToolStripButton6.PerformClick()
        End Using
        Assert.That(Filed(r, "8B36.11")(0)("ReadCodeMeaningExtension"), [Is].EqualTo("Added to polypharmacy register - Patient has suffered a side effect of medication"))
        ' Save is expected to file exactly one 66RZ. entry and one 9Q2Z. entry.
        Assert.That({Filed(r, "66RZ.").Length, Filed(r, "9Q2Z.").Length}, [Is].EqualTo({1, 1}))
    End Sub

    <Test>
    Public Sub ExcludingFromTheRegisterLeavesTheOthersUnknownUntilUnticked()
        NewRecord()
        Using f = Open(New FrmPolypharmacy)
            ' The exclusion tick marks the other three register items Unknown rather than Fail.
            ' Unticking it clears every mark to an empty string.
            f.RCvOffES.Value = 1
            Assert.That({Mark(f.RCvOffES), Mark(f.RCOnES), Mark(f.RCReview), Mark(f.RCStudy)}, [Is].EqualTo({"Pass", "Unknown", "Unknown", "Unknown"}))
            f.RCvOffES.Value = 0
            Assert.That({Mark(f.RCvOffES), Mark(f.RCOnES), Mark(f.RCReview), Mark(f.RCStudy)}, [Is].EqualTo({"", "", "", ""}))
        End Using
    End Sub

    <Test>
    Public Sub AnticipatoryCareTicksMarkAndFileWithTheOtherText()
        Dim r = NewRecord()
        Using f = Open(New FrmPolypharmacy)
            ClickNode(f.TreeView1, "ACPA")
            Assert.That(f.TabControl1.TabPages(0), [Is].SameAs(f.TabPage4))
            ' The alert tick fails RCID until TxtOther holds text; typing any text is expected to
            ' turn RCID to Pass.
            f.RCAlert.Value = 1
            Assert.That({Mark(f.RCAlert), Mark(f.RCID)}, [Is].EqualTo({"Pass", "Fail"}))
            f.TxtOther.Text = "Frequent admissions"
            Assert.That(Mark(f.RCID), [Is].EqualTo("Pass"))
            f.RCResolved.Value = 1
            f.ToolStripButton6.PerformClick()
        End Using
        Assert.That(Filed(r, "8CMM."), Has.Length.EqualTo(1))
        ' The resolved tick files 9g2.., whose description is checked here. The other text is
        ' filed as the extension of 388i..
        Assert.That(Filed(r, "9g2..")(0)("ReadCodeDescription"), [Is].EqualTo("Significant event resolved"))
        Assert.That(Filed(r, "388i.").Select(Function(e) e("ReadCodeMeaningExtension")), [Is].EqualTo({"Frequent admissions"}))
    End Sub

    <Test>
    Public Sub CareHomeTicksMarkAndFile()
        Dim r = NewRecord()
        Using f = Open(New FrmPolypharmacy)
            ClickNode(f.TreeView1, "CareHome")
            f.RCCareHome.Value = 1
            ' The care-home tick fails the medication review and the assessment. Unticking it
            ' clears all three marks and hides the care-home label.
            Assert.That({Mark(f.RCCareHome), Mark(f.RCGMedReview), Mark(f.RCAssessment)}, [Is].EqualTo({"Pass", "Fail", "Fail"}))
            f.RCCareHome.Value = 0
            Assert.That({Mark(f.RCCareHome), Mark(f.RCGMedReview), Mark(f.RCAssessment)}, [Is].All.Empty)
            Assert.That(f.LblCareHome.Visible, [Is].False)
            f.RCCareHome.Value = 1
            ' RCPCReg likewise fails RCPCPlan until that item is ticked.
            f.RCPCReg.Value = 1
            Assert.That({Mark(f.RCPCReg), Mark(f.RCPCPlan)}, [Is].EqualTo({"Pass", "Fail"}))
            For Each rc In {f.RCGMedReview, f.RCAssessment, f.RCEnhancedAssessment, f.RCPCPlan}
                rc.Value = 1
                ' Each follow-up tick turns its own mark to Pass. rc.Name labels whichever
                ' assertion fails.
                Assert.That(Mark(rc), [Is].EqualTo("Pass"), rc.Name)
            Next
            f.ToolStripButton6.PerformClick()
        End Using
        ' Six ticks give six codes, each filed exactly once.
        Assert.That({"13FX.", "8B3V.", "69D9.", "ZQ3T.", "9ke..", "9e02."}.Select(Function(c) Filed(r, c).Length), [Is].EqualTo({1, 1, 1, 1, 1, 1}))
    End Sub

    <Test>
    Public Sub GuidelinesAndAdastraOpenInTheBrowser()
        NewRecord()
        Using f = Open(New FrmPolypharmacy)
            ' Only a fragment of the opened address is matched, and its spaces arrive encoded as
            ' %20.
            Assert.That(Browsed(Sub() ClickNode(f.TreeView1, "Guidelines")), Does.Contain("Polypharamcy%20Guidance"))
            ClickNode(f.TreeView1, "ACPA")
            ' The ACPA page is opened before BntAdastra is clicked.
            Assert.That(Browsed(Sub() f.BntAdastra.PerformClick()), Does.Contain("https://outofhours.example/awa/Login.aspx"))
        End Using
    End Sub

    ''' <summary>Ticks a drug's cell as the user clicks it, with the reason picked beside it.</summary>
    Private Sub Tick(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As Integer, Optional ByVal reason As String = Nothing)
        ' Setting CurrentCell first makes the change land on the cell the grid treats as current,
        ' as a user's click would.
        grid.CurrentCell = grid(column, row)
        grid.CurrentCell.Value = True
        ' Column 4 holds the reason. It is written only when a reason is given, so ticks in the
        ' continued column carry none.
        If reason IsNot Nothing Then grid(4, row).Value = reason
    End Sub

End Class
