Imports dorladex

<TestFixture>
Public Class T014Assessment

    ''' <summary>
    ''' The wizard shows one page at a time, so the page at index 0 is the current step.
    ''' </summary>
    Private Shared Function Page(ByVal f As FrmAssessment) As TabPage
        Return f.TabControl1.TabPages(0)
    End Function

    <Test>
    Public Sub OpensAsAWizardMovedByNextBackAndTheTree()
        NewRecord()
        Using f = Open(New FrmAssessment)
            Assert.That(f.Text, [Is].EqualTo("(Keep Well Assessment) Alex Sample - 0101701234"))
            ClickNode(f.TreeView1, "Social")
            ' Next on the social page goes to TabPage4, Back on the exam page returns to TabPage2,
            ' and the tree jumps straight to any step.
            f.BtnNxtSocial.PerformClick()
            Assert.That(Page(f), [Is].SameAs(f.TabPage4))
            f.BtnBackExam.PerformClick()
            Assert.That(Page(f), [Is].SameAs(f.TabPage2))
            ClickNode(f.TreeView1, "Risk")
            Assert.That(Page(f), [Is].SameAs(f.TabPage9))
        End Using
    End Sub

    <Test>
    Public Sub HistoryGridAndLastRecordedTooltipsComeFromTheRecord()
        Dim r = NewRecord()
        ' The sixth argument is the recorded value, here a height.
        AddHistory(r, "229..", "O/E - height", "", #1/10/2026#, 1.75)
        AddHistory(r, "9T2..", "Keep Well health check invited", "", #6/10/2025#)
        AddHistory(r, "1T...", "Keep Well lifestyle history", "", #6/11/2025#)
        AddHistory(r, "6743.", "Cervical smear advice", "", #6/12/2025#)
        Using f = Open(New FrmAssessment)
            Dim shown = f.Histgrid.Rows.Cast(Of DataGridViewRow).Select(Function(row) CStr(row.Cells(1).Value)).ToList()
            ' History rows are listed newest first.
            Assert.That(shown, [Is].EqualTo({"O/E - height", "Cervical smear advice", "Keep Well lifestyle history", "Keep Well health check invited"}))
            ' A value on record appears in the tooltip and is prefilled into the entry, which then
            ' passes.
            Assert.That(f.RCHeight.SetToolTip, [Is].EqualTo("O/E - height 1.75 was last recorded 10/01/2026"))
            Assert.That(f.RCHeight.vTextBox.Text, [Is].EqualTo("1.75"))
            Assert.That(Mark(f.RCHeight), [Is].EqualTo("Pass"))
            Assert.That(f.RCWeight.SetToolTip, [Is].EqualTo("Weight (kg) has not been recorded"))
        End Using
    End Sub

    <Test>
    Public Sub BMIFromWeightAndHeightTicksItsBandAndGoesIntoTheWeightEntry()
        Dim r = NewRecord()
        AddHistory(r, "229..", "O/E - height", "", #1/10/2026#, 1.75)
        Dim f = Open(New FrmAssessment)
        ' Obese is ticked beforehand, so the check shows that the calculation clears a wrong band
        ' as well as ticking the right one.
        f.RCBMIObese.Value = 1
        f.RCWeight.Value = 1
        f.RCWeight.vTextBox.Text = "82"
        ClickNode(f.TreeView1, "Exam")
        ' 82 kg over 1.75 m squared is 82 / 3.0625 = 26.8, which ticks only the overweight band.
        f.BtnBMI.PerformClick()
        Assert.That({f.RCBMI20.Value, f.RCBMINorm.Value, f.RCBMIOver.Value, f.RCBMIObese.Value, f.RCBMISevObese.Value}, [Is].EqualTo({0S, 0S, 1S, 0S, 0S}))
        ' No declines the offer made at save; the save disposes the form, so no Using block wraps
        ' it.
        Answering(Sub() f.ToolStripButton6.PerformClick(), DialogResult.No)
        ' The weight entry's extension carries the weight and the BMI rounded to 27, each followed
        ' by a colon.
        Assert.That(Filed(r, "22A..")(0)("ReadCodeMeaningExtension"), [Is].EqualTo("82:27:"))
        Assert.That(Filed(r, "22K4.").Length, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub BMIWithoutAHeightIsToldNotDivided()
        NewRecord()
        Using f = Open(New FrmAssessment)
            f.RCWeight.vTextBox.Text = "82"
            ClickNode(f.TreeView1, "Exam")
            ' With no height on record, the calculation stops at a message box and no band is
            ' ticked.
            Dim told = Answering(Sub() f.BtnBMI.PerformClick(), DialogResult.OK)
            Assert.That(told.Single(), Does.StartWith("To calculate BMI you must record the weight"))
            Assert.That(f.RCBMI20.Value + f.RCBMINorm.Value + f.RCBMIOver.Value + f.RCBMIObese.Value + f.RCBMISevObese.Value, [Is].EqualTo(0))
        End Using
    End Sub

    <Test>
    Public Sub DepressionScreenAndLifestyleSummaryFillTheirEntries()
        NewRecord()
        Using f = Open(New FrmAssessment)
            f.RadioQ1Yes.Checked = True
            ' One answer is not enough: the screen entry ticks only once both questions are
            ' answered, and its extension then lists both answers.
            Assert.That(f.RcDepScreen.Value, [Is].EqualTo(0))
            f.RadioQ2No.Checked = True
            Assert.That(f.RcDepScreen.Value, [Is].EqualTo(1))
            Assert.That(f.RcDepScreen.Extension, [Is].EqualTo("Q1. - Yes, Q2. - No"))
            f.ChkFHA.Checked = True
            f.TxtSummary.Text = "walk daily"
            f.RCLifestyle.Value = 1
            ' The lifestyle extension joins the ticked history item with the typed summary.
            Assert.That(f.RCLifestyle.Extension, [Is].EqualTo("A - Family med history, walk daily"))
        End Using
    End Sub

    <Test>
    Public Sub SaveChecksTheBloodPressureThenOffersTheKeepWellClaim()
        Dim r = NewRecord()
        Dim f = Open(New FrmAssessment)
        f.RCBP1.Value = 1
        f.RCBP1.vTextBox.Text = "125:80"
        f.RCBP2.Value = 1
        f.RCBP2.vTextBox.Text = "130/85"
        ' A slash in the second reading is rejected, so the save shows one message and leaves the
        ' form open.
        Dim told = Answering(Sub() f.ToolStripButton6.PerformClick(), DialogResult.OK)
        Assert.That(told.Single(), Does.StartWith("Systolic and diastolic values should be separated by a colon"))
        Assert.That(f.IsDisposed, [Is].False)
        f.RCBP2.vTextBox.Text = "130:85"
        ' Once both readings use colons, the save goes on to one question, answered Yes, and
        ' closes the form.
        told = Answering(Sub() f.ToolStripButton6.PerformClick(), DialogResult.Yes)
        Assert.That(told.Single(), Does.StartWith("Data has been recorded on these screens"))
        Assert.That(f.IsDisposed)
        ' Both readings are filed with a trailing colon, and the Yes answer files 8BAn. once.
        Assert.That(Filed(r, "246..").Select(Function(e) e("ReadCodeMeaningExtension")), [Is].EquivalentTo({"125:80:", "130:85:"}))
        Assert.That(Filed(r, "8BAn.").Length, [Is].EqualTo(1))
    End Sub

End Class
