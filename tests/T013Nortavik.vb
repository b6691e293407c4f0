Imports nortavik

<TestFixture>
Public Class T013Nortavik

    ''' <summary>
    ''' OpenDVT sets this field, so a test can check the filed entries after the form has been
    ''' closed.
    ''' </summary>
    Private r As NewGpass.Record

    ''' <summary>Opens FrmDVT as its program does, as the default instance that FrmWells and
    ''' FrmReferral report to, on a record with a suspected DVT and a normal Doppler.</summary>
    Private Function OpenDVT() As FrmDVT
        r = NewRecord()
        AddHistory(r, "1JH..", "Suspected deep vein thrombosis", "", #3/10/2026#)
        AddHistory(r, "58580", "Doppler studies normal", "", #3/12/2026#)
        Return Open(Global.nortavik.My.MyProject.Forms.FrmDVT)
    End Function

    ''' <summary>Records the Wells criteria with these numbers from the screening page.</summary>
    Private Shared Sub RecordWells(ByVal f As FrmDVT, ByVal ParamArray ticked() As Integer)
        ClickNode(f.TreeView1, "Screening")
        WithDialog(Of FrmWells)(AddressOf f.BtnWells.PerformClick, Sub(w)
                                              For Each q As Integer In ticked
                                                  ' Boxes are found by name among the dialog's direct
                                                  ' controls, so each number must match a ChkQ
                                                  ' control; a missing one gives Nothing, and the
                                                  ' Checked assignment then throws.
                                                  CType(w.Controls("ChkQ" & q), CheckBox).Checked = True
                                              Next
                                              ' Recording hands the answers and score back to
                                              ' FrmDVT, where RCWells picks them up.
                                              w.BtnRecord.PerformClick()
                                          End Sub)
    End Sub

    <Test>
    Public Sub OpensWithTitleTreeHistoryAndSummary()
        Using f = OpenDVT()
            Assert.That(f.Text, [Is].EqualTo("(DVT) Alex Sample - 0101701234"))
            Assert.That(f.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text), [Is].EqualTo({"DVT Screening", "Documentation"}))
            ' Histgrid lists newest first, so the Doppler result, recorded two days after the
            ' suspicion, comes before it.
            Assert.That(f.Histgrid.Rows(0).Cells(1).Value, [Is].EqualTo("Doppler studies normal"))
            Assert.That(f.Histgrid.Rows(1).Cells(1).Value, [Is].EqualTo("Suspected deep vein thrombosis"))
            ' The summary's screening-results row carries the date of the Doppler entry.
            Assert.That(f.HistGridX.Rows(2).Cells(1).Value, [Is].EqualTo("Screening Results"))
            Assert.That(f.HistGridX.Rows(2).Cells(2).Value, [Is].EqualTo("12/03/2026"))
            Assert.That(f.RTFnotes.Text.Trim(), [Is].EqualTo("Summary"))
        End Using
    End Sub

    <Test>
    Public Sub WellsSumsTheTickedCriteriaIntoRCWells()
        Using f = OpenDVT()
            RecordWells(f, 1, 2, 4, 10)
            ' Criteria 1, 2 and 4 add one each and 10 takes two away, so 1 + 1 + 1 - 2 = 1; the
            ' next recording drops 4, giving 1 + 1 - 2 = 0.
            Assert.That(f.RCWells.Value, [Is].EqualTo(1))
            Assert.That(f.RCWells.vText, [Is].EqualTo("1"))
            ' Recording again replaces the earlier score rather than adding to it.
            RecordWells(f, 1, 2, 10)
            Assert.That(f.RCWells.vText, [Is].EqualTo("0"))
        End Using
    End Sub

    <Test>
    Public Sub ASecondWellsRecordingReplacesTheFirstsAnswers()
        Using f = OpenDVT()
            RecordWells(f, 1, 2, 4)
            ' Only criterion 3 is ticked the second time, and the referral shows only A3 set with
            ' a score of 1, so the earlier answers are cleared rather than merged.
            RecordWells(f, 3)
            Dim answers As String = "", score As String = ""
            WithDialog(Of FrmReferral)(AddressOf f.BtnReferral.PerformClick, Sub(d)
                                                       ' Labels LblA1 to LblA10 each show one criterion's
                                                       ' answer as 0 or 1.
                                                       answers = String.Join(",", Enumerable.Range(1, 10).Select(Function(i) d.Controls("LblA" & i).Text))
                                                       score = d.TxtScore.Text
                                                   End Sub)
            Assert.That(answers, [Is].EqualTo("0,0,1,0,0,0,0,0,0,0"))
            Assert.That(score, [Is].EqualTo("1"))
        End Using
    End Sub

    <Test>
    Public Sub TheReferralShowsAndTogglesATickedA10()
        Using f = OpenDVT()
            RecordWells(f, 1, 2, 3, 10)
            Dim shown As Color, after As String = "", score As String = ""
            WithDialog(Of FrmReferral)(AddressOf f.BtnReferral.PerformClick, Sub(d)
                                                       ' A ticked A10 is highlighted; clicking the label
                                                       ' toggles it to 0, and the score is recomputed from
                                                       ' 1 + 1 + 1 - 2 = 1 to 3.
                                                       shown = d.LblA10.BackColor
                                                       Raise(d.LblA10, "OnClick", EventArgs.Empty)
                                                       after = d.LblA10.Text
                                                       score = d.TxtScore.Text
                                                   End Sub)
            Assert.That(shown, [Is].EqualTo(Color.LightSteelBlue))
            Assert.That(after, [Is].EqualTo("0"))
            Assert.That(score, [Is].EqualTo("3"))
        End Using
    End Sub

    <Test>
    Public Sub ScreeningResultsMarkTheDopplerItems()
        Using f = OpenDVT()
            ' The normal Doppler on record marks RCNormal before anything is ticked.
            Assert.That(Mark(f.RCNormal), [Is].EqualTo("Pass"), "found in the history")
            f.RCES.Value = 1
            ' Ticking the claim fails both result items, even the normal one found in the history.
            Assert.That({Mark(f.RCNormal), Mark(f.RCAbnormal)}, [Is].EqualTo({"Fail", "Fail"}))
            f.RCES.Value = 0
            Assert.That({Mark(f.RCNormal), Mark(f.RCAbnormal)}, [Is].EqualTo({"Pass", ""}))
            f.RCAbnormal.Value = 1
            ' Ticking the abnormal result passes it and turns the history-backed normal mark to
            ' "Unknown".
            Assert.That({Mark(f.RCNormal), Mark(f.RCAbnormal)}, [Is].EqualTo({"Unknown", "Pass"}))
        End Using
    End Sub

    <Test>
    Public Sub TheReferralLetterIsTypedFromThePatientAndSavedWhereTheUserChooses()
        ' A unique temp name keeps runs apart and lets the test delete exactly the file it made.
        Dim letter As String = IO.Path.Combine(IO.Path.GetTempPath(), "T013-" & Guid.NewGuid().ToString("N") & ".doc")
        Dim enabled As New List(Of Boolean), offered As List(Of String) = Nothing, shown As List(Of String) = Nothing
        Using f = OpenDVT()
            RecordWells(f, 1, 2, 4)
            WithDialog(Of FrmReferral)(AddressOf f.BtnReferral.PerformClick, Sub(d)
                                                       d.CmboPrinters.SelectedItem = "None"
                                                       ' With the printer set to "None", saving stays
                                                       ' disabled until the save box is ticked.
                                                       enabled.Add(d.BtnSave.Enabled)
                                                       d.ChkSave.Checked = True
                                                       enabled.Add(d.BtnSave.Enabled)
                                                       ' SavingAs answers the save dialog with the temp
                                                       ' path and returns the file names it offered, while
                                                       ' Answering confirms that no message box was shown.
                                                       shown = Answering(Sub() offered = SavingAs(Sub() d.BtnSave.PerformClick(), letter))
                                                   End Sub)
        End Using
        Assert.That(enabled, [Is].EqualTo({False, True}))
        Assert.That(shown, [Is].Empty)
        Assert.That(offered, [Is].EqualTo({"DVT referral.doc"}))
        ' The letter is read and then deleted before the checks, so a failing assertion leaves no
        ' file behind.
        Dim text As String = IO.File.ReadAllText(letter)
        IO.File.Delete(letter)
        ' The letter takes the patient's details from the record, the assessment date from
        ' Main.DateConsult, and each Wells answer along with the total score.
        For Each line As String In {"Surname: Sample", "Forename: Alex", "CHI number: 0101701234", "Address: 1 High Street, Kirkton, KT1 1AA",
                                    "Telephone: 01234 567890", "Responsible doctor: Dr A Jones", "Practice: Kirkton Medical Practice    Telephone: 01234 500000",
                                    "Date of assessment: " & Main.DateConsult.ToShortDateString(), "1. Active cancer: 1", "3. Recently bedridden or major surgery: 0", "Score: 3"}
            Assert.That(text, Does.Contain(line))
        Next
        Assert.That(text, Does.Not.Contain("[["))
    End Sub

    <Test>
    Public Sub TheReferralLetterPrintsOnTheChosenPrinterWhichIsRemembered()
        Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Talrivik")
        ' Any printer remembered from an earlier run is deleted first, so the second dialog can
        ' only show what this test chose.
        key.DeleteValue("RegPrinter", False)
        Dim letter As String = "", remembered As String = ""
        Using f = OpenDVT()
            ClickNode(f.TreeView1, "Screening")
            WithDialog(Of FrmReferral)(AddressOf f.BtnReferral.PerformClick, Sub(d)
                                                                                d.CmboPrinters.SelectedItem = "PDF"
                                                                                ' With a real printer chosen, the save button prints
                                                                                ' instead of writing a file, and Printed returns the
                                                                                ' printed letter.
                                                                                letter = Printed(Sub() d.BtnSave.PerformClick())
                                                                            End Sub)
            ' Reopening the referral shows the printer that the first dialog stored.
            WithDialog(Of FrmReferral)(AddressOf f.BtnReferral.PerformClick, Sub(d) remembered = d.CmboPrinters.Text)
        End Using
        ' The value is deleted again so that later tests start with no remembered printer.
        key.DeleteValue("RegPrinter", False)
        Assert.That(letter, Does.Contain("Surname: Sample").And.Contain("Address: 1 High Street, Kirkton, KT1 1AA"))
        Assert.That(remembered, [Is].EqualTo("PDF"))
    End Sub

    <Test>
    Public Sub TheGuidelinesOpenInTheBrowser()
        Using f = OpenDVT()
            Assert.That(Browsed(Sub() ClickNode(f.TreeView1, "Guidelines")), Does.Contain("http://www.clinicaldocs.example/documentation/dvt_guidelines.pdf"))
        End Using
    End Sub

    <Test>
    Public Sub SavingFilesTheTickedCodesOnTheConsultationDate()
        Using f = OpenDVT()
            ' The ticked entries are dated from the picker, not from today.
            f.DateTimePicker1.Value = #3/14/2026#
            f.RCSusDVT.Value = 1
            f.RCDDimer.Value = 1
            f.RCDDimer.vText = "0.4"
            f.RCWarfarin.Value = 1
            f.ToolStripButton6.PerformClick()
        End Using
        ' Has.Member is used because the record already holds the earlier suspicion entry under
        ' the same code.
        Assert.That(Filed(r, "1JH..").Select(Function(e) CDate(e("StartDate"))), Has.Member(#3/14/2026#))
        ' The D-dimer text "0.4" is filed as the numeric value 0.4.
        Assert.That(Filed(r, "42Qf.").Single()("Value"), [Is].EqualTo(0.4))
        Assert.That(Filed(r, "66Q6.").Length, [Is].EqualTo(1))
        ' This code must not be filed by the save.
        Assert.That(Filed(r, "8D43."), [Is].Empty)
    End Sub

End Class
