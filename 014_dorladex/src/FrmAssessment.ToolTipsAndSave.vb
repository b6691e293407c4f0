' Shows, for each assessment item, when its code was last recorded in the patient's clinical
' history, and handles the form's page-by-page navigation and its save-and-exit step. The two
' ToolTip overloads look up the newest matching row in Main.ClinicalHistory, build a hover
' message, and tick the item's status label when a qualifying record exists. The Next and Back
' handlers keep exactly one tab page in TabControl1 at a time and colour the matching TreeView
' step blue. The save handler validates and folds entered readings into each item's Extension
' before handing off to the base form, using the saved and exiting flags.
Imports TalrivikDC

Partial Public Class FrmAssessment
    Inherits TalrivikDC.FrmBlank

    ''' <summary>
    ''' Builds the hover text for one single-code item. The item's code is cut to five characters
    ''' (so Check.ReadCode needs at least five), the newest history row for it is read, and the text
    ''' says either what was last recorded or that nothing was. Items that match also get the green
    ''' tick and Visibility = True.
    ''' </summary>
    Private Sub ToolTip(ByVal Check As TalrivikDC.RCvalue)
        Dim strtext As String = ""

        Dim readcode As String = Check.ReadCode.Substring(0, 5)
        ToolTip1 = New ToolTip
        ' Sorting by startdate desc makes row(0) the most recent record, which is the only one
        ' examined.
        Dim row() As DataRow = Main.ClinicalHistory.Select("readcode  in('" & readcode & "')", "startdate desc")
        Dim Scored As New ReadCodeEvent
        ' GetUpperBound(0) is -1 for an empty result, so no history at all falls through to the
        ' "has not been recorded" text.
        If CShort(row.GetUpperBound(0)) <> -1 Then

            ' Any column that is DBNull keeps these defaults; 1/1/1800 acts as the "no date"
            ' value.
            Scored.StartDate = #1/1/1800#
            Scored.DateRecorded = #1/1/1800#
            Scored.ReadCode = ""
            Scored.ReadCodeDescription = ""
            Scored.ReadCodeMeaningExtension = ""
            Scored.Value = 0

            If IsDBNull(row(0)("StartDate")) = False Then Scored.StartDate = CDate(row(0)("StartDate"))
            If IsDBNull(row(0)("DateRecorded")) = False Then Scored.DateRecorded = CDate(row(0)("DateRecorded"))
            If IsDBNull(row(0)("ReadCode")) = False Then Scored.ReadCode = row(0)("ReadCode")
            If IsDBNull(row(0)("ReadCodeDescription")) = False Then Scored.ReadCodeDescription = row(0)("ReadCodeDescription")
            If IsDBNull(row(0)("ReadCodeMeaningExtension")) = False Then Scored.ReadCodeMeaningExtension = row(0)("ReadCodeMeaningExtension")
            If IsDBNull(row(0)("Value")) = False Then Scored.Value = CDbl(row(0)("Value"))
            ' A start date before 1900, including the 1800 default, is replaced by DateRecorded,
            ' so a row with only a recorded date still reports a date.
            If Scored.StartDate < #1/1/1900# Then Scored.StartDate = Scored.DateRecorded

            Dim extension As String = ""
            extension = Scored.StartDate.ToShortDateString

            ' A code shorter than five characters becomes "ZZZZZ", so it is excluded below and the
            ' later Substring(0, 5) calls are always given at least five characters.
            If Scored.ReadCode.Length < 5 Then Scored.ReadCode = "ZZZZZ"

            ' For the codes listed here, and for the "ZZZZZ" placeholder, no branch assigns
            ' strtext, so the tooltip is set to an empty string and no tick is shown.
            If Scored.ReadCode <> "" _
            And Scored.ReadCode <> "ZZZZZ" _
            And Scored.ReadCode <> "246.." _
            And Scored.ReadCode <> "2464." _
            And Scored.ReadCode <> "2466." _
            And Scored.ReadCode <> "2431." _
            And Scored.ReadCode <> "2433." Then

                ' Codes in this list count only if they were recorded in the last three months.
                ' For example, if today is the 15th of a month, the cutoff is the 15th three
                ' months earlier, and a record from the day before that reports "has not been
                ' recorded".
                If Scored.ReadCode = "22A.." Or Scored.ReadCode = "22N0." _
                Or Scored.ReadCode = "22K6." Or Scored.ReadCode = "22K8." _
                Or Scored.ReadCode = "22K4." Or Scored.ReadCode = "22K5." _
                Or Scored.ReadCode = "22K7." Or Scored.ReadCode = "1362." _
                Or Scored.ReadCode = "1363." Or Scored.ReadCode = "1364." _
                Or Scored.ReadCode = "1365." Or Scored.ReadCode = "1366." _
                Or Scored.ReadCode = "68B5." Or Scored.ReadCode = "8CAy." _
                Or Scored.ReadCode = "9O8Z." Or Scored.ReadCode = "8CAz." _
                Or Scored.ReadCode = "8IA7." Or Scored.ReadCode = "9k16." _
                Or Scored.ReadCode = "9k1A." Or Scored.ReadCode = "8IAF." Then

                    If Scored.StartDate > Today.Date.AddMonths(-3) Then
                        ' The Select filter normally guarantees this match. With the DataTable's
                        ' default case-insensitive comparison, a row whose code differs only in
                        ' letter case passes the filter but fails this ordinal check.
                        If Scored.ReadCode.Substring(0, 5) = readcode Then
                            ' Codes beginning "22K" take their number from the meaning-extension
                            ' text through GetScore; the other codes use the row's Value column.
                            If readcode.Substring(0, 3) = "22K" Then
                                Dim score As Double = GetScore(Scored.ReadCodeMeaningExtension)
                                ' A zero or negative score is left out of the text but still
                                ' counts as recorded, so the item is ticked either way.
                                If score > 0 Then
                                    strtext = Scored.ReadCodeDescription & " " & score & " was last recorded " & extension
                                    Check.LblStatus.Image = My.Resources.green_tick__3_
                                    Check.Visibility = True
                                Else
                                    strtext = Scored.ReadCodeDescription & " was last recorded " & extension
                                    Check.LblStatus.Image = My.Resources.green_tick__3_
                                    Check.Visibility = True
                                End If
                            Else
                                If Scored.Value > 0 Then
                                    strtext = Scored.ReadCodeDescription & " " & Scored.Value & " was last recorded " & extension
                                    Check.LblStatus.Image = My.Resources.green_tick__3_
                                    Check.Visibility = True
                                Else
                                    strtext = Scored.ReadCodeDescription & " was last recorded " & extension
                                    Check.LblStatus.Image = My.Resources.green_tick__3_
                                    Check.Visibility = True
                                End If
                            End If
                        Else
                            strtext = Check.Caption & " has not been recorded"
                        End If
                    Else
                        strtext = Check.Caption & " has not been recorded"
                    End If

                Else
                    ' Codes outside the three-month list are reported however old the record is.
                    If Scored.ReadCode.Substring(0, 5) = readcode Then
                        If Scored.Value > 0 Then
                            strtext = Scored.ReadCodeDescription & " " & Scored.Value & " was last recorded " & extension
                            Check.LblStatus.Image = My.Resources.green_tick__3_
                            Check.Visibility = True
                            ' For this code only, the last value is copied into the item's text
                            ' box and highlighted. Value is reset to 0 so that checks elsewhere
                            ' for Value = 1 do not treat the copied value as a new entry.
                            If readcode = "229.." Then
                                Check.vTextBox.Text = Scored.Value
                                Check.vTextBox.BackColor = Color.LightYellow
                                Check.Value = 0
                            End If
                        Else
                            strtext = Scored.ReadCodeDescription & " was last recorded " & extension
                            Check.LblStatus.Image = My.Resources.green_tick__3_
                            Check.Visibility = True
                        End If
                    Else
                        strtext = Check.Caption & " has not been recorded"
                    End If
                End If
            End If
        Else
            strtext = Check.Caption & " has not been recorded"
        End If
        ' The text is stored on the control itself and also registered with the form's ToolTip1.
        Check.SetToolTip = strtext
        ' Setting AutomaticDelay first resets the other delays (to AutoPop 500, Initial 50 and
        ' Reshow 10 ms for a value of 50). The following lines must come after it, or AutoPopDelay
        ' would fall back to 0.5 seconds instead of 5.
        ToolTip1.AutomaticDelay = 50
        ToolTip1.AutoPopDelay = 5000
        ToolTip1.InitialDelay = 50
        ToolTip1.IsBalloon = True
        ToolTip1.SetToolTip(Check, strtext)
    End Sub

    ''' <summary>
    ''' Same lookup for a combo that carries several codes. Instead of reporting one code, it picks
    ''' the entry whose history record is newest, and shows that entry's own Description with the
    ''' date. Unlike the single-item version, it does not change Visibility and does not skip the
    ''' "246.."-style codes.
    ''' </summary>
    Private Sub ToolTip(ByVal Combo As TalrivikDC.RcCombo)
        ToolTip1 = New ToolTip
        Dim strtext As String = ""
        Dim ChosenDescription As String = ""
        ' ChosenDate starts at the "no date" value and only moves forward. Each later code must
        ' beat the best date so far, with a strictly later date, to replace it; on a tie, the
        ' earlier entry in rclist is kept.
        Dim ChosenDate As Date = #1/1/1800#

        For Each code As rcclass In Combo.rclist
            Dim readcode As String = ""
            readcode = code.ReadCode
            ' Entries without a code are skipped. A non-empty code still needs at least five
            ' characters for the Substring call.
            If readcode <> "" Then
                Dim row() As DataRow = Main.ClinicalHistory.Select("readcode in('" & readcode.Substring(0, 5) & "')", "startdate desc")
                Dim Scored As New ReadCodeEvent
                If CShort(row.GetUpperBound(0)) <> -1 Then
                    Scored.StartDate = #1/1/1800#
                    Scored.DateRecorded = #1/1/1800#
                    Scored.ReadCode = ""
                    Scored.ReadCodeDescription = ""
                    Scored.ReadCodeMeaningExtension = ""
                    If IsDBNull(row(0)("StartDate")) = False Then Scored.StartDate = CDate(row(0)("StartDate"))
                    If IsDBNull(row(0)("DateRecorded")) = False Then Scored.DateRecorded = CDate(row(0)("DateRecorded"))
                    If IsDBNull(row(0)("ReadCode")) = False Then Scored.ReadCode = row(0)("ReadCode")
                    If IsDBNull(row(0)("ReadCodeDescription")) = False Then Scored.ReadCodeDescription = row(0)("ReadCodeDescription")
                    If IsDBNull(row(0)("ReadCodeMeaningExtension")) = False Then Scored.ReadCodeMeaningExtension = row(0)("ReadCodeMeaningExtension")

                    ' This applies the same fallback to DateRecorded as the single-item version.
                    ' If both dates are missing, the date stays at 1800 and is rejected by the
                    ' checks below.
                    If Scored.StartDate < #1/1/1900# Then Scored.StartDate = Scored.DateRecorded
                    If Scored.ReadCode.Length < 5 Then Scored.ReadCode = "ZZZZZ"
                    If Scored.ReadCode <> "" _
                    And Scored.ReadCode <> "ZZZZZ" Then

                        If Scored.ReadCode = "22A.." Or Scored.ReadCode = "22N0." _
                    Or Scored.ReadCode = "22K6." Or Scored.ReadCode = "22K8." _
                    Or Scored.ReadCode = "22K4." Or Scored.ReadCode = "22K5." _
                    Or Scored.ReadCode = "22K7." Or Scored.ReadCode = "1362." _
                    Or Scored.ReadCode = "1363." Or Scored.ReadCode = "1364." _
                    Or Scored.ReadCode = "1365." Or Scored.ReadCode = "1366." _
                    Or Scored.ReadCode = "68B5." Or Scored.ReadCode = "8CAy." _
                    Or Scored.ReadCode = "9O8Z." Or Scored.ReadCode = "8CAz." _
                    Or Scored.ReadCode = "8IA7." Or Scored.ReadCode = "9k16." _
                    Or Scored.ReadCode = "9k1A." Or Scored.ReadCode = "8IAF." Then
                            ' The same three-month rule applies to the listed codes.
                            If Scored.StartDate > Today.Date.AddMonths(-3) Then
                                If Scored.ReadCode.Substring(0, 5) = readcode.Substring(0, 5) Then
                                    If Scored.StartDate.Date <> #1/1/1800# And Scored.StartDate.Date > ChosenDate.Date Then
                                        ChosenDate = Scored.StartDate.Date
                                        ChosenDescription = code.Description

                                    End If
                                End If
                            End If
                        Else
                            If Scored.ReadCode.Substring(0, 5) = readcode.Substring(0, 5) Then
                                If Scored.StartDate.Date <> #1/1/1800# And Scored.StartDate.Date > ChosenDate.Date Then
                                    ChosenDate = Scored.StartDate.Date
                                    ChosenDescription = code.Description
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Next
        ' If no code found a qualifying record, ChosenDate is still the starting value. ChosenDate
        ' holds only a date with no time part, so the concatenation shows the date alone.
        If ChosenDate <> #1/1/1800# Then
            strtext = ChosenDescription & " was last recorded " & ChosenDate
            Combo.LblStatus.Image = My.Resources.green_tick__3_
        Else
            ' The combo's Tag supplies the display name in place of a caption.
            strtext = Combo.Tag & " has not been recorded"
        End If
        Combo.SetToolTip = strtext
        ToolTip1.AutomaticDelay = 50
        ToolTip1.AutoPopDelay = 5000
        ToolTip1.InitialDelay = 50
        ToolTip1.IsBalloon = True
        ToolTip1.SetToolTip(Combo, strtext)
    End Sub

    ''' <summary>
    ''' The notes panel, the splitter and GroupBox18 appear only while TabPage3 is in the tab
    ''' control. BringToFront keeps them above the page content, which was just added.
    ''' </summary>
    Public Overrides Sub TabControl1_ControlAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ControlEventArgs)
        If TabControl1.Controls.Contains(TabPage3) Then
            Splitter1.Visible = True
            Splitter1.BringToFront()
            ClinicalNotes.Visible = True
            ClinicalNotes.BringToFront()
            GroupBox18.Visible = True
            GroupBox18.BringToFront()
        Else
            Splitter1.Visible = False
            ClinicalNotes.Visible = False
            GroupBox18.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Each Next or Back handler clears every page before adding one, so the control never holds
    ''' more than one page. Each handler also empties the notes editor and colours the node for the
    ''' destination step blue. TabPage4 through TabPage12 correspond to child nodes 1 through 9 of
    ''' the first root node.
    ''' </summary>
    Private Sub BtnNxtSocial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNxtSocial.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage4)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(1).ForeColor = Color.Blue
    End Sub

    Private Sub BtnNxtExam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNxtExam.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage5)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(2).ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' TabPage2 is the first step and uses child node 0. TabPage3 is not reached from these
    ''' handlers, so the panel shown by ControlAdded stays hidden after any of them.
    ''' </summary>
    Private Sub BtnBackExam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBackExam.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage2)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(0).ForeColor = Color.Blue
    End Sub

    Private Sub BtnNxtFH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNxtFH.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage6)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(3).ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' Back handlers reuse the node index of the page they return to, which matches the one set by
    ''' the Next handler for that page.
    ''' </summary>
    Private Sub BtnBackFH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBackFH.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage4)
        RtfNotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(1).ForeColor = Color.Blue
    End Sub

    Private Sub BtnNxtLife_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNxtLife.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage7)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(4).ForeColor = Color.Blue
    End Sub

    Private Sub BtnBackLife_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBackLife.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage5)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(2).ForeColor = Color.Blue
    End Sub

    Private Sub BtnNxtScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNxtScreen.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage8)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(5).ForeColor = Color.Blue
    End Sub

    Private Sub BtnBackScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBackScreen.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage6)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(3).ForeColor = Color.Blue
    End Sub

    Private Sub BtnNxtMental_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNxtMental.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage9)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(6).ForeColor = Color.Blue
    End Sub

    Private Sub BtnBackMental_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBackMental.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage7)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(4).ForeColor = Color.Blue
    End Sub

    Private Sub BtnNxtRisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNxtRisk.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage10)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(7).ForeColor = Color.Blue
    End Sub

    Private Sub BtnBackRisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBackRisk.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage8)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(5).ForeColor = Color.Blue
    End Sub

    Private Sub BtnNxtAdvice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNxtAdvice.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage11)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(8).ForeColor = Color.Blue
    End Sub

    Private Sub BtnBackAdvice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBackAdvice.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage9)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(6).ForeColor = Color.Blue
    End Sub

    Private Sub BtnNxtRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNxtRef.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage12)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(9).ForeColor = Color.Blue
    End Sub

    Private Sub BtnBackRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBackRef.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage10)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(7).ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' This handler is the Back step from TabPage12 and returns to TabPage11 (node 8).
    ''' </summary>
    Private Sub BtnBackConsent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBackConsent.Click
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(Me.TabPage11)
        RTFnotes.Rtf = ""
        TreeView1.Nodes(0).Nodes(8).ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' Save-and-exit step. It validates the blood pressure entries, prefixes readings onto each
    ''' item's Extension text, offers to mark the check as complete, and then calls the base
    ''' handler. Any validation failure sets exiting back to False and returns without saving, so
    ''' the form stays open for correction.
    ''' </summary>
    Public Overrides Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim urgent As String
        Dim currentexam As Boolean

        exiting = True
        ' After one successful pass, saved is True, and a repeat call goes straight to the base
        ' handler. Without this jump, the readings would be prefixed onto the Extensions a second
        ' time.
        If saved Then GoTo in_saved
        urgent = ""

        ' All three readings are checked before any Extension is changed, so a rejected entry
        ' leaves every BP Extension as it was.
        If RCBP1.Value = 1 Or RCBP2.Value = 1 Or RCBP3.Value = 1 Then

            If RCBP1.Value = 1 And RCBP1.vTextBox.Text <> "" Then
                If RCBP1.vTextBox.Text.Contains(":") Then
                    ' urgent keeps the last valid reading in the order RCBP1, RCBP2, RCBP3, so a
                    ' later reading replaces an earlier one.
                    urgent = RCBP1.vTextBox.Text
                Else
                    MessageBox.Show("Systolic and diastolic values should be separated by a colon i.e. 125:80." & vbCrLf & vbCrLf & "Please ammend BP values before exiting this form.")
                    exiting = False
                    Exit Sub
                End If
            End If
            If RCBP2.Value = 1 And RCBP2.vTextBox.Text <> "" Then
                If RCBP2.vTextBox.Text.Contains(":") Then
                    urgent = RCBP2.vTextBox.Text
                Else
                    MessageBox.Show("Systolic and diastolic values should be separated by a colon i.e. 125:80." & vbCrLf & vbCrLf & "Please ammend BP values before exiting this form.")
                    exiting = False
                    Exit Sub
                End If
            End If
            If RCBP3.Value = 1 And RCBP3.vTextBox.Text <> "" Then
                If RCBP3.vTextBox.Text.Contains(":") Then
                    urgent = RCBP3.vTextBox.Text
                Else
                    MessageBox.Show("Systolic and diastolic values should be separated by a colon i.e. 125:80." & vbCrLf & vbCrLf & "Please ammend BP values before exiting this form.")
                    exiting = False
                    Exit Sub
                End If
            End If
            ' Each ticked reading is placed ahead of its note. For example, "125:80" with the
            ' Extension "sitting" becomes "125:80: sitting".
            For Each bp As RCvalue In {RCBP1, RCBP2, RCBP3}
                If bp.Value = 1 And bp.vTextBox.Text <> "" Then bp.Extension = bp.vTextBox.Text & ": " & bp.Extension
            Next

        End If

        ' The normal and raised items both require at least one reading from above. They take the
        ' reading kept in urgent as their prefix, in the same form.
        If RCBPNorm.Value = 1 Then
            If urgent = "" Then
                MessageBox.Show("To record 'BP reading normal' you must record at least one BP reading" & vbCrLf & vbCrLf & _
                                "Please add BP value before exiting this form.")
                exiting = False
                Exit Sub
            End If
            RCBPNorm.Extension = urgent & ": " & RCBPNorm.Extension
        End If

        If RCBPRaised.Value = 1 Then
            If urgent = "" Then
                MessageBox.Show("To record 'BP reading raised' you must record at least one BP reading" & vbCrLf & vbCrLf & _
                                "Please add BP value before exiting this form.")
                exiting = False
                Exit Sub
            End If
            RCBPRaised.Extension = urgent & ": " & RCBPRaised.Extension
        End If


        ' Weight is stored as weight:BMI: note. For example, "80" with a BMI of 24.5 gives
        ' "80:24.5: " plus the note. When BMI is not above 0, the slot is left empty ("80:: "), so
        ' the note stays in the third position.
        If RCWeight.vTextBox.Text <> "" Then
            If BMI > 0 Then
                RCWeight.Extension = RCWeight.vTextBox.Text & ":" & BMI & ": " & RCWeight.Extension
            Else
                RCWeight.Extension = RCWeight.vTextBox.Text & ":: " & RCWeight.Extension
            End If
        End If
        currentexam = False
        If RCKWComplete.Value = 1 Then currentexam = True
        ' Only when the completion item is not already ticked: if any single item has Value = 1 or
        ' any combo has text, the user is asked whether to tick it.
        If currentexam = False Then
            Dim flag As Boolean
            Dim flag1 As Boolean
            flag1 = False
            flag = False

            For Each key As TalrivikDC.RCvalue In RcCollection
                If key.Value = 1 Then flag1 = True
            Next

            For Each entry As TalrivikDC.RcCombo In ComboCollection
                If entry.Text <> "" Then flag = True
            Next
            If flag1 Or flag Then
                If MsgBox("Data has been recorded on these screens" & vbCrLf & "Do you wish to record that a Keep Well health check has been completed?", vbQuestion + vbYesNo, "Keep Well Claim") = vbYes Then
                    RCKWComplete.Value = 1
                End If
            End If
        End If

        ' saved is set only after every check has passed, just before handing off to the base
        ' form's handler.
        saved = True
in_saved:
        MyBase.ToolStripButton6_Click(sender, e)
    End Sub

End Class
