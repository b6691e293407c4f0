' Event handlers for a depression review form. A PHQ-style score is summed from nine four-choice
' questions and labelled with a severity band, and each question records its answer. Checklist
' items are marked Pass, Fail or Back as episode, diagnosis, score and plan controls change. A
' patient flag is raised or cleared when episodes start or end. Every handler is gated on
' FormLoaded, so nothing runs until that is true. SetPathway writes Pathway, and
' PBoxPathways_Click later reads it to pick which page to open in the browser.
Imports EscroDC

Partial Public Class FrmDepression
    Inherits EscroDC.FrmBlank

    ''' <summary>
    ''' Answer strings "0" to "3". They are reassigned at the start of every radio-button change, so
    ''' their values here are only defaults.
    ''' </summary>
    Dim opt1 As String
    Dim opt2 As String
    Dim opt3 As String
    Dim opt4 As String
    ''' <summary>
    ''' Per-question answer from "0" to "3", or an empty string while none of that question's four
    ''' buttons is checked. q1 belongs to buttons 1 to 4, q2 to buttons 5 to 8, and so on up to q9
    ''' with buttons 33 to 36.
    ''' </summary>
    Dim q1 As String
    Dim q2 As String
    Dim q3 As String
    Dim q4 As String
    Dim q5 As String
    Dim q6 As String
    Dim q7 As String
    Dim q8 As String
    Dim q9 As String

    ''' <summary>
    ''' Radio buttons in blocks of four per question. The handler below subscribes to all 36 of
    ''' them, RadioButton33 to RadioButton36 included.
    ''' </summary>
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RCBPA As EscroDC.RCvalue

    ''' <summary>
    ''' Recomputes the score from scratch on every call. It walks each Panel directly inside
    ''' GroupBox1 and adds the Tag of every checked RadioButton in it. Controls nested any deeper
    ''' are not counted. Adding the Object Tag to PHQScore relies on late-bound conversion, so each
    ''' Tag must convert to a number.
    ''' </summary>
    Private Sub Calc_PHQ()
        PHQScore = 0
        For Each ctl As Control In GroupBox1.Controls
            If TypeOf ctl Is Panel Then
                For Each ctlb As Control In ctl.Controls
                    If TypeOf ctlb Is RadioButton Then
                        Dim rdbtn As RadioButton = CType(ctlb, RadioButton)
                        If rdbtn.Checked = True Then PHQScore += rdbtn.Tag
                    End If
                Next
            End If
        Next
        ' The four bands do not overlap, so exactly one label is written. For example, 4 gives
        ' Normal, 5 and 9 give Mild, 10 and 19 give Moderate, and 20 gives Severe. A score of 0,
        ' meaning nothing is checked, also gets the "(1-4 Normal)" text.
        If PHQScore < 5 Then LblResult.Text = PHQScore & " (1-4 Normal)"
        If PHQScore > 4 And PHQScore < 10 Then LblResult.Text = PHQScore & " (5-9 Mild)"
        If PHQScore > 9 And PHQScore < 20 Then LblResult.Text = PHQScore & " (10-19 Moderate)"
        If PHQScore > 19 Then LblResult.Text = PHQScore & " (>19 Severe)"
    End Sub
    ''' <summary>
    ''' Selecting a button in a group raises CheckedChanged on both the button losing its check and
    ''' the one gaining it, so this runs twice per click. Because the score and every q value are
    ''' rebuilt from the current Checked states, the first, half-updated run is overwritten by the
    ''' second.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton33.CheckedChanged, RadioButton34.CheckedChanged, _
    RadioButton35.CheckedChanged, RadioButton36.CheckedChanged, RadioButton29.CheckedChanged, RadioButton30.CheckedChanged, _
    RadioButton31.CheckedChanged, RadioButton32.CheckedChanged, RadioButton25.CheckedChanged, RadioButton26.CheckedChanged, _
    RadioButton27.CheckedChanged, RadioButton28.CheckedChanged, RadioButton21.CheckedChanged, RadioButton22.CheckedChanged, _
    RadioButton23.CheckedChanged, RadioButton24.CheckedChanged, RadioButton17.CheckedChanged, RadioButton18.CheckedChanged, _
    RadioButton19.CheckedChanged, RadioButton20.CheckedChanged, RadioButton13.CheckedChanged, RadioButton14.CheckedChanged, _
    RadioButton15.CheckedChanged, RadioButton16.CheckedChanged, RadioButton9.CheckedChanged, RadioButton10.CheckedChanged, _
    RadioButton11.CheckedChanged, RadioButton12.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, _
    RadioButton7.CheckedChanged, RadioButton8.CheckedChanged, RadioButton4.CheckedChanged, RadioButton3.CheckedChanged, _
    RadioButton2.CheckedChanged, RadioButton1.CheckedChanged

        'Calculate PHQ score
        Calc_PHQ()
        opt1 = "0"
        opt2 = "1"
        opt3 = "2"
        opt4 = "3"
        ' An answered question greys its label, and an unanswered one shows it in royal blue with
        ' an empty answer. For question 1 only, the lowest-numbered button maps to "0":
        ' RadioButton1 gives "0" and RadioButton4 gives "3".
        If (RadioButton1.Checked Or RadioButton2.Checked Or RadioButton3.Checked Or RadioButton4.Checked) Then
            LblQ1.ForeColor = Color.DarkGray
            If RadioButton1.Checked Then q1 = opt1
            If RadioButton2.Checked Then q1 = opt2
            If RadioButton3.Checked Then q1 = opt3
            If RadioButton4.Checked Then q1 = opt4
        Else
            LblQ1.ForeColor = Color.RoyalBlue
            q1 = ""
        End If
        ' From question 2 on the mapping is reversed, so the highest-numbered button in the block
        ' gives "0". Here RadioButton8 gives "0" and RadioButton5 gives "3". The same pattern
        ' repeats through question 9.
        If (RadioButton5.Checked Or RadioButton6.Checked Or RadioButton7.Checked Or RadioButton8.Checked) Then
            LblQ2.ForeColor = Color.DarkGray
            If RadioButton8.Checked Then q2 = opt1
            If RadioButton7.Checked Then q2 = opt2
            If RadioButton6.Checked Then q2 = opt3
            If RadioButton5.Checked Then q2 = opt4
        Else
            LblQ2.ForeColor = Color.RoyalBlue
            q2 = ""
        End If
        If (RadioButton9.Checked Or RadioButton10.Checked Or RadioButton11.Checked Or RadioButton12.Checked) Then
            LblQ3.ForeColor = Color.DarkGray
            If RadioButton12.Checked Then q3 = opt1
            If RadioButton11.Checked Then q3 = opt2
            If RadioButton10.Checked Then q3 = opt3
            If RadioButton9.Checked Then q3 = opt4
        Else
            LblQ3.ForeColor = Color.RoyalBlue
            q3 = ""
        End If
        If (RadioButton13.Checked Or RadioButton14.Checked Or RadioButton15.Checked Or RadioButton16.Checked) Then
            LblQ4.ForeColor = Color.DarkGray
            If RadioButton16.Checked Then q4 = opt1
            If RadioButton15.Checked Then q4 = opt2
            If RadioButton14.Checked Then q4 = opt3
            If RadioButton13.Checked Then q4 = opt4
        Else
            LblQ4.ForeColor = Color.RoyalBlue
            q4 = ""
        End If
        If (RadioButton17.Checked Or RadioButton18.Checked Or RadioButton19.Checked Or RadioButton20.Checked) Then
            LblQ5.ForeColor = Color.DarkGray
            If RadioButton20.Checked Then q5 = opt1
            If RadioButton19.Checked Then q5 = opt2
            If RadioButton18.Checked Then q5 = opt3
            If RadioButton17.Checked Then q5 = opt4
        Else
            LblQ5.ForeColor = Color.RoyalBlue
            q5 = ""
        End If
        If (RadioButton21.Checked Or RadioButton22.Checked Or RadioButton23.Checked Or RadioButton24.Checked) Then
            LblQ6.ForeColor = Color.DarkGray
            If RadioButton24.Checked Then q6 = opt1
            If RadioButton23.Checked Then q6 = opt2
            If RadioButton22.Checked Then q6 = opt3
            If RadioButton21.Checked Then q6 = opt4
        Else
            LblQ6.ForeColor = Color.RoyalBlue
            q6 = ""
        End If
        If (RadioButton25.Checked Or RadioButton26.Checked Or RadioButton27.Checked Or RadioButton28.Checked) Then
            LblQ7.ForeColor = Color.DarkGray
            If RadioButton28.Checked Then q7 = opt1
            If RadioButton27.Checked Then q7 = opt2
            If RadioButton26.Checked Then q7 = opt3
            If RadioButton25.Checked Then q7 = opt4
        Else
            LblQ7.ForeColor = Color.RoyalBlue
            q7 = ""
        End If
        If (RadioButton29.Checked Or RadioButton30.Checked Or RadioButton31.Checked Or RadioButton32.Checked) Then
            LblQ8.ForeColor = Color.DarkGray
            If RadioButton32.Checked Then q8 = opt1
            If RadioButton31.Checked Then q8 = opt2
            If RadioButton30.Checked Then q8 = opt3
            If RadioButton29.Checked Then q8 = opt4
        Else
            LblQ8.ForeColor = Color.RoyalBlue
            q8 = ""
        End If
        If (RadioButton33.Checked Or RadioButton34.Checked Or RadioButton35.Checked Or RadioButton36.Checked) Then
            LblQ9.ForeColor = Color.DarkGray
            If RadioButton36.Checked Then q9 = opt1
            If RadioButton35.Checked Then q9 = opt2
            If RadioButton34.Checked Then q9 = opt3
            If RadioButton33.Checked Then q9 = opt4
        Else
            LblQ9.ForeColor = Color.RoyalBlue
            q9 = ""
        End If

    End Sub
    ''' <summary>
    ''' Reacts to the episode-start control. Checked and Unchecked are tested separately, so an
    ''' Indeterminate value matches neither branch and changes nothing.
    ''' </summary>
    Private Sub RCOnES_ValueChange() Handles RCOnES.ValueChange

        'RCOnES is entering ON
        If FormLoaded Then
            If RCOnES.Value = CheckState.Checked Then
                ' In a single-line If, both statements after Then are conditional. The first time
                ' the episode control is checked with onregdate unset, onregdate takes DateConsult
                ' and firstever becomes True. Since firstever is never reset here, every later
                ' check overwrites onregdate with DateConsult again.
                If onregdate = Date.MinValue Or firstever Then onregdate = DateConsult : firstever = True
                GetStatus(RCOnES, LblDefault)
                ChangeStatus("Pass", RCOnES, LblDefault)
                'RcCSingle and RcCRecurring combination
                If RcCSingle.CText = "" And RcCRecurring.CText = "" And (GridArray3(4, 1) = "" Or Diagnosisdate < onregdate) Then
                    'if the diagnosis hasnt been obtained for this ES or it is this ES and there are no aborted diagnoses
                    GetStatus(RCDiagnosis, LblDefault)
                    ChangeStatus("Fail", RCDiagnosis, LblDefault)
                Else
                    GetStatus(RCDiagnosis, LblDefault)
                    ChangeStatus("Pass", RCDiagnosis, LblDefault)
                End If
                'PHQ9score
                If RCPHQ.Value = CheckState.Unchecked And (GridArray3(2, 1) = "" Or PHQdate < onregdate) Then
                    'Check if PHQ9 score has been obtained either before this episode began or post (the current)
                    GetStatus(RCPHQ, LblDefault)
                    ChangeStatus("Fail", RCPHQ, LblDefault)
                Else
                    GetStatus(RCPHQ, LblDefault)
                    ChangeStatus("pass", RCPHQ, LblDefault)
                End If
                'RCbpa
                If RCBPA.Value = CheckState.Unchecked And (GridArray3(3, 1) = "") Then
                    GetStatus(RCBPA, LblDefault)
                    ChangeStatus("Fail", RCBPA, LblDefault)
                Else
                    GetStatus(RCBPA, LblDefault)
                    ChangeStatus("pass", RCBPA, LblDefault)
                End If
                'RCManPlan
                If RCManPlan.Value = CheckState.Unchecked Then
                    GetStatus(RCManPlan, LblDefault)
                    ChangeStatus("Fail", RCManPlan, LblDefault)
                Else
                    GetStatus(RCManPlan, LblDefault)
                    ChangeStatus("pass", RCManPlan, LblDefault)
                End If

                ' The flag is set to "1" only for the clinical system tested here. The enable and
                ' disable buttons swap only when SetPatientFlag returns True. If it throws, a
                ' message box appears and the buttons stay as they were.
                If ClinicalSystem = Clinical.GPASS Then
                    'Display defaults popups
                    Try
                        If gpasscode.SetPatientFlag(p, "DepressionFlag", "1") Then
                            BtnEnable.Visible = False
                            BtnDisable.Visible = True
                        End If
                    Catch
                        MsgBox("Unable to set popup")
                    End Try
                End If
            End If

            'RCOnES is entering OFF
            If RCOnES.Value = CheckState.Unchecked Then
                ' Ending the episode sends "Back" to the episode control and all four dependent
                ' items, without calling GetStatus first as the Pass and Fail paths do.
                ChangeStatus("Back", RCOnES, LblDefault)
                ChangeStatus("Back", RCDiagnosis, LblDefault)
                ChangeStatus("Back", RCPHQ, LblDefault)
                ChangeStatus("Back", RCBPA, LblDefault)
                ChangeStatus("Back", RCManPlan, LblDefault)
                ' The flag is cleared only when CurrentlyOn is false. RCOffES_ValueChange uses the
                ' opposite test when it sets the flag back to "1".
                If ClinicalSystem = Clinical.GPASS And Not CurrentlyOn Then
                    'Send command to set popup
                    Try
                        If gpasscode.SetPatientFlag(p, "DepressionFlag", "0") Then
                            BtnEnable.Visible = True
                            BtnDisable.Visible = False
                        End If
                    Catch
                        MsgBox("Unable to set popup")
                    End Try
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mirrors RCOnES_ValueChange for the episode-end control. Checking it clears the flag to "0".
    ''' Unchecking it restores "1" only while CurrentlyOn is true.
    ''' </summary>
    Private Sub RCOffES_ValueChange() Handles RCOffES.ValueChange

        'RCOffES is entering ON
        If FormLoaded Then
            If RCOffES.Value = CheckState.Checked Then
                GetStatus(RCOffES, LblDefault)
                ChangeStatus("Pass", RCOffES, LblDefault)
                If ClinicalSystem = Clinical.GPASS Then
                    'Display defaults popup
                    Try
                        If gpasscode.SetPatientFlag(p, "DepressionFlag", "0") Then
                            BtnEnable.Visible = True
                            BtnDisable.Visible = False
                        End If
                    Catch
                        MsgBox("Unable to set popup")
                    End Try
                End If
            End If

            'RCOffES is entering OFF
            If RCOffES.Value = CheckState.Unchecked Then
                ChangeStatus("Back", RCOffES, LblDefault)
                If ClinicalSystem = Clinical.GPASS And CurrentlyOn Then
                    'Send command to set popup
                    Try
                        If gpasscode.SetPatientFlag(p, "DepressionFlag", "1") Then
                            BtnEnable.Visible = False
                            BtnDisable.Visible = True
                        End If
                    Catch
                        MsgBox("Unable to set popup")
                    End Try
                End If
            End If
        End If
    End Sub
    Private Sub RCPHQ_ValueChange() Handles RCPHQ.ValueChange

        'PHQ has been carried out
        If FormLoaded Then
            ' PHQGroup latches after the first Pass, so repeated Checked notifications do not call
            ' GetStatus or ChangeStatus again until an Unchecked value resets the latch.
            If RCPHQ.Value = CheckState.Checked AndAlso Not PHQGroup Then
                GetStatus(RCPHQ, LblDefault)
                ChangeStatus("pass", RCPHQ, LblDefault)
                PHQGroup = True
            End If
            If RCPHQ.Value = CheckState.Unchecked Then
                ChangeStatus("back", RCPHQ, LblDefault)
                PHQGroup = False
            End If
        End If
    End Sub
    Private Sub RCBPA_ValueChange() Handles RCBPA.ValueChange

        'B0580 has been recorded or every 5 years is fulfilled
        If FormLoaded Then
            ' Checked gives Pass and Unchecked gives Back. Any other CheckState leaves the status
            ' untouched.
            If RCBPA.Value = CheckState.Checked Then
                GetStatus(RCBPA, LblDefault)
                ChangeStatus("pass", RCBPA, LblDefault)
            End If
            If RCBPA.Value = CheckState.Unchecked Then
                ChangeStatus("back", RCBPA, LblDefault)
            End If
        End If
    End Sub
    ''' <summary>
    ''' SetPathway always runs first, using only this box's code. Because of that, the pathway
    ''' picture follows whichever diagnosis box changed last. Clearing this box shows the normal
    ''' image even if the other box still holds a code.
    ''' </summary>
    Private Sub RcCSingle_SelectedIndexChanged() Handles RcCSingle.SelectedIndexChanged

        If FormLoaded Then
            SetPathway(RcCSingle.ReadCode)
            'Diagnosis has been carried out
            If RcCSingle.CText <> "" AndAlso Not DiagnosisGroup Then
                GetStatus(RCDiagnosis, LblDefault)
                ChangeStatus("Pass", RCDiagnosis, LblDefault)
                DiagnosisGroup = True
            End If

            'Diagnosis has not been carried out
            If RcCSingle.CText = "" And RcCRecurring.CText = "" Then
                ChangeStatus("back", RCDiagnosis, LblDefault)
                DiagnosisGroup = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same logic as RcCSingle_SelectedIndexChanged, but SetPathway takes this box's code.
    ''' </summary>
    Private Sub RcCRecurring_SelectedIndexChanged() Handles RcCRecurring.SelectedIndexChanged

        If FormLoaded Then
            SetPathway(RcCRecurring.ReadCode)
            'Diagnosis has been carried out
            If RcCRecurring.CText <> "" AndAlso Not DiagnosisGroup Then
                GetStatus(RCDiagnosis, LblDefault)
                ChangeStatus("Pass", RCDiagnosis, LblDefault)
                DiagnosisGroup = True
            End If

            'Diagnosis has not been carried out
            If RcCSingle.CText = "" And RcCRecurring.CText = "" Then
                ChangeStatus("back", RCDiagnosis, LblDefault)
                DiagnosisGroup = False
            End If
        End If
    End Sub
    Private Sub RCManPlan_ValueChange() Handles RCManPlan.ValueChange

        'Management Plan given
        If FormLoaded Then
            ' Same Pass/Back pattern as RCBPA_ValueChange, with no latch, so every Checked
            ' notification passes the item again.
            If RCManPlan.Value = CheckState.Checked Then
                GetStatus(RCManPlan, LblDefault)
                ChangeStatus("pass", RCManPlan, LblDefault)
            End If
            If RCManPlan.Value = CheckState.Unchecked Then
                ChangeStatus("back", RCManPlan, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps a diagnosis code to a picture and to the Pathway string read later by
    ''' PBoxPathways_Click. Codes are compared exactly. An empty code and any code not listed both
    ''' fall through to "Normal". For example, "E1132" gives Moderate and "X" gives Normal.
    ''' </summary>
    Private Sub SetPathway(ByVal readcode As String)
        'Set the pathway image according to which diagnosis was recorded
        Pathway = ""
        If readcode = "" Then
            PBoxPathways.Image = My.Resources.hi_dep_normal
            Pathway = "Normal"
            Exit Sub
        End If
        If readcode = "E1121" Or readcode = "E1131" Then
            PBoxPathways.Image = My.Resources.hi_dep_mild
            Pathway = "Mild"
            Exit Sub
        End If
        If readcode = "E1122" Or readcode = "E1132" Then
            PBoxPathways.Image = My.Resources.hi_dep_moderate
            Pathway = "Moderate"
            Exit Sub
        End If
        If readcode = "E1123" Or readcode = "E1133" Or readcode = "E1124" Or readcode = "E1134" Then
            PBoxPathways.Image = My.Resources.hi_dep_severe
            Pathway = "Severe"
            Exit Sub
        End If
        If readcode = "E1160" Then
            PBoxPathways.Image = My.Resources.hi_dep_bi_pol
            Pathway = "Bi-polar"
            Exit Sub
        End If
        PBoxPathways.Image = My.Resources.hi_dep_normal
        Pathway = "Normal"
    End Sub
    ''' <summary>
    ''' Clears every tab page and re-adds only TabPage2, then reloads the notes box from the RTF
    ''' resource. Any text typed into the notes box is replaced.
    ''' </summary>
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(TabPage2)
        RTFnotes.Rtf = My.Resources.StrRtfES
    End Sub

    ''' <summary>
    ''' Starts the program returned by GetDefaultBrowser, passing the page for the current Pathway
    ''' as its argument. "Normal" and an empty Pathway share one page. Because Pathway holds at most
    ''' one of these distinct strings, at most one branch starts a process per click. An
    ''' unrecognised value opens nothing.
    ''' </summary>
    Private Sub PBoxPathways_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBoxPathways.Click
        Dim newProcess As New System.Diagnostics.Process
        Dim myStartInfo As New System.Diagnostics.ProcessStartInfo(GetDefaultBrowser)
        myStartInfo.WindowStyle = ProcessWindowStyle.Normal
        If Pathway = "Normal" Or Pathway = "" Then
            Try
                myStartInfo.Arguments = "http://www.pathways.example/gen_docs/region/n_normal.htm"
                newProcess.StartInfo = myStartInfo
                newProcess.Start()
                ' WaitForInputIdle blocks until the browser is ready for input, so that
                ' MainWindowHandle is available for SetForegroundWindow. Exceptions from starting,
                ' from waiting (for example, a process with no window) or from focusing are
                ' swallowed silently.
                newProcess.WaitForInputIdle()
                SetForegroundWindow(newProcess.MainWindowHandle)
            Catch ex As Exception

            End Try
        End If
        If Pathway = "Mild" Then
            Try
                myStartInfo.Arguments = "http://www.pathways.example/gen_docs/region/n_mild.htm"
                newProcess.StartInfo = myStartInfo
                newProcess.Start()
                newProcess.WaitForInputIdle()
                SetForegroundWindow(newProcess.MainWindowHandle)
            Catch ex As Exception

            End Try
        End If
        If Pathway = "Moderate" Then
            Try
                myStartInfo.Arguments = "http://www.pathways.example/gen_docs/region/n_moderate.htm"
                newProcess.StartInfo = myStartInfo
                newProcess.Start()
                newProcess.WaitForInputIdle()
                SetForegroundWindow(newProcess.MainWindowHandle)
            Catch ex As Exception

            End Try
        End If
        If Pathway = "Severe" Then
            Try
                myStartInfo.Arguments = "http://www.pathways.example/gen_docs/region/n_severe.htm"
                newProcess.StartInfo = myStartInfo
                newProcess.Start()
                newProcess.WaitForInputIdle()
                SetForegroundWindow(newProcess.MainWindowHandle)
            Catch ex As Exception

            End Try
        End If
        If Pathway = "Bi-polar" Then
            Try
                myStartInfo.Arguments = "http://www.pathways.example/gen_docs/region/n_bi-polar.htm"
                newProcess.StartInfo = myStartInfo
                newProcess.Start()
                newProcess.WaitForInputIdle()
                SetForegroundWindow(newProcess.MainWindowHandle)
            Catch ex As Exception

            End Try
        End If
        ' Dispose releases only the Process component. It does not close the browser that was
        ' started.
        newProcess.Dispose()
    End Sub
End Class
