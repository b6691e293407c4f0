' Event handlers for an assessment form. A navigation tree chooses which single tab page is shown.
' A BMI button ticks one weight band. Two pairs of radio buttons feed a screening entry once both
' questions are answered. A lifestyle entry gathers the checked boxes and filled text boxes into
' one extension string, and a comment box feeds a comment entry. When the background load
' finishes, the history is shown, the History object is disposed and tooltips are attached to the
' value and combo controls.
Imports System.Reflection

Partial Public Class FrmAssessment

    Inherits TalrivikDC.FrmBlank
    Dim saved As Boolean = False
    Dim exiting As Boolean = False
    Dim History As New TalrivikDC.History
    ''' <summary>
    ''' Held as an Integer, so the quotient assigned in BtnBMI_Click is rounded to a whole number
    ''' (ties to even) before the band tests; for example 24.6 becomes 25 and falls in the
    ''' overweight band.
    ''' </summary>
    Dim BMI As Integer = 0
    ' Instance Level Variables
    Dim Q1Str As String = ""
    Dim Q2Str As String = ""
    ''' <summary>
    ''' Each flag is True while one of its question's two radio buttons is checked; the screening
    ''' entry is only written when both are True.
    ''' </summary>
    Dim Q1Flag As Boolean = False
    Dim Q2Flag As Boolean = False

    ''' <summary>
    ''' Each click clears all tab pages and adds back one, so only the chosen section is visible,
    ''' and the notes box is emptied. Child nodes turn blue when clicked, which leaves a visible
    ''' trail of visited sections; the top "History" node shows its page without being coloured. A
    ''' path not listed in the cases changes nothing.
    ''' </summary>
    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick

        Dim p As New Process
        Dim psi As New ProcessStartInfo(GetDefaultBrowser())
        psi.WindowStyle = ProcessWindowStyle.Normal
        ' FullPath joins node texts with the tree's PathSeparator, so the case strings only match
        ' while that separator is a backslash and the node texts are exactly as written.
        Dim temp As String = e.Node.FullPath
        ' get the full path of the current node now
        Select Case temp
            Case "History"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage3)
                RTFnotes.Rtf = ""
            Case "History\Social Wellbeing"
                e.Node.ForeColor = Color.Blue
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = ""
            Case "History\Examination"
                e.Node.ForeColor = Color.Blue
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                RTFnotes.Rtf = ""
            Case "History\Family History"
                e.Node.ForeColor = Color.Blue
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage5)
                RTFnotes.Rtf = ""
            Case "History\Lifestyle"
                e.Node.ForeColor = Color.Blue
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = ""
            Case "History\Screening"
                e.Node.ForeColor = Color.Blue
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage7)
                RTFnotes.Rtf = ""
            Case "History\Mental Wellbeing"
                e.Node.ForeColor = Color.Blue
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage8)
                RTFnotes.Rtf = ""
            Case "History\Risk"
                e.Node.ForeColor = Color.Blue
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage9)
                RTFnotes.Rtf = ""
            Case "History\Advice"
                e.Node.ForeColor = Color.Blue
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage10)
                RTFnotes.Rtf = ""
            Case "History\Referrals"
                e.Node.ForeColor = Color.Blue
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage11)
                RTFnotes.Rtf = ""
            Case "History\Consent"
                e.Node.ForeColor = Color.Blue
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage12)
                RTFnotes.Rtf = ""

        End Select

    End Sub

    ''' <summary>
    ''' BMI is the weight (kg) over the square of the height (metres). It is kept for the weight
    ''' entry's text on save, and the matching band of the BMI group is ticked, the others not.
    ''' </summary>
    Private Sub BtnBMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBMI.Click
        Dim weight As Double = Val(RCWeight.vTextBox.Text)
        Dim height As Double = Val(RCHeight.vTextBox.Text)
        ' Val returns 0 for empty or non-numeric text, so a blank or unreadable entry fails this
        ' test and nothing is ticked or stored.
        If weight <= 0 Or height <= 0 Then
            MessageBox.Show("To calculate BMI you must record the weight (kg) and the height (metres)." & vbCrLf & vbCrLf & _
                            "Please add both values before calculating BMI.")
            Exit Sub
        End If
        ' Height must be in metres: 70 kg at 1.75 m gives 70 / 3.0625 = 22.86, stored as 23.
        BMI = weight / (height * height)
        ' The bands are contiguous and do not overlap, so exactly one of the five values becomes 1
        ' and the rest 0; a result of 23 ticks only the normal band.
        RCBMI20.Value = IIf(BMI < 20, 1, 0)
        RCBMINorm.Value = IIf(BMI >= 20 And BMI < 25, 1, 0)
        RCBMIOver.Value = IIf(BMI >= 25 And BMI < 30, 1, 0)
        RCBMIObese.Value = IIf(BMI >= 30 And BMI < 40, 1, 0)
        RCBMISevObese.Value = IIf(BMI >= 40, 1, 0)
    End Sub

    ''' <summary>
    ''' Builds a four-part dotted string (major.minor.build.private) from the file version of the
    ''' assembly now running.
    ''' </summary>
    Public Function version() As String

        Dim myV As FileVersionInfo = FileVersionInfo.GetVersionInfo(Assembly.GetExecutingAssembly().Location)
        Dim ver As String

        ver = myV.FileMajorPart & "." & myV.FileMinorPart & "." & myV.FileBuildPart & "." & myV.FilePrivatePart

        Return ver

    End Function


    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' History is disposed right after it is displayed, so nothing later in the form's life may use
    ''' it. Every value control except the one with read code "9N4Z." and every combo control gets a
    ''' tooltip.
    ''' </summary>
    Public Overrides Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Show_History()
        History.Dispose()
        For Each MyOpt As TalrivikDC.RCvalue In RcCollection
            If MyOpt.ReadCode <> "9N4Z." Then ToolTip(MyOpt)
        Next
        For Each MyCombo As TalrivikDC.RcCombo In ComboCollection
            ToolTip(MyCombo)
        Next
    End Sub


    ''' <summary>
    ''' CheckedChanged fires both when a button becomes checked and when it becomes unchecked. The
    ''' ElseIf clears the answer only when neither button of the pair is checked, so switching Yes
    ''' to No keeps the flag set.
    ''' </summary>
    Private Sub RadioQ1Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioQ1Yes.CheckedChanged
        If RadioQ1Yes.Checked Then
            Q1Flag = True
            Q1Str = "Q1. - Yes"
            ' With Q1 Yes and Q2 No answered, the extension becomes "Q1. - Yes, Q2. - No".
            ' Changing either answer later rewrites it, because both flags stay True.
            If Q1Flag And Q2Flag Then
                RcDepScreen.Value = 1
                RcDepScreen.Extension = Q1Str & ", " & Q2Str
            End If
        ElseIf Not RadioQ1No.Checked Then
            ' Reached only when both Q1 buttons are clear; the screening value and extension
            ' already written are left as they were.
            Q1Flag = False
            Q1Str = ""
        End If
    End Sub

    Private Sub RadioQ1No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioQ1No.CheckedChanged
        If RadioQ1No.Checked Then
            Q1Flag = True
            Q1Str = "Q1. - No"
            If Q1Flag And Q2Flag Then
                RcDepScreen.Value = 1
                RcDepScreen.Extension = Q1Str & ", " & Q2Str
            End If
        ElseIf Not RadioQ1Yes.Checked Then
            Q1Flag = False
            Q1Str = ""
        End If
    End Sub

    Private Sub RadioQ2Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioQ2Yes.CheckedChanged
        If RadioQ2Yes.Checked Then
            Q2Flag = True
            Q2Str = "Q2. - Yes"
            If Q1Flag And Q2Flag Then
                RcDepScreen.Value = 1
                RcDepScreen.Extension = Q1Str & ", " & Q2Str
            End If
        ElseIf Not RadioQ2No.Checked Then
            Q2Flag = False
            Q2Str = ""
        End If
    End Sub

    Private Sub RadioQ2No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioQ2No.CheckedChanged
        If RadioQ2No.Checked Then
            Q2Flag = True
            Q2Str = "Q2. - No"
            If Q1Flag And Q2Flag Then
                RcDepScreen.Value = 1
                RcDepScreen.Extension = Q1Str & ", " & Q2Str
            End If
        ElseIf Not RadioQ2Yes.Checked Then
            Q2Flag = False
            Q2Str = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs only when the lifestyle value is set to 1. Each checked box adds its Tag, and each
    ''' non-empty text box adds its Tag as a prefix to its text, every piece followed by ", ". The
    ''' sections are added in a fixed order, with the summary text last.
    ''' </summary>
    Private Sub RCLifestyle_ValueChange() Handles RCLifestyle.ValueChange
        If RCLifestyle.Value = 1 Then
            Dim Result As String = ""

            If ChkFHA.Checked Then Result = Result & ChkFHA.Tag & ", "
            If ChkFHB.Checked Then Result = Result & ChkFHB.Tag & ", "
            If TxtFHC.Text <> "" Then Result = Result & TxtFHC.Tag & TxtFHC.Text & ", "
            If TxtFHD.Text <> "" Then Result = Result & TxtFHD.Tag & TxtFHD.Text & ", "

            If ChkBPA.Checked Then Result = Result & ChkBPA.Tag & ", "
            If ChkBPB.Checked Then Result = Result & ChkBPB.Tag & ", "
            If TxtBPC.Text <> "" Then Result = Result & TxtBPC.Tag & TxtBPC.Text & ", "
            If TxtBPD.Text <> "" Then Result = Result & TxtBPD.Tag & TxtBPD.Text & ", "

            If ChkMHA.Checked Then Result = Result & ChkMHA.Tag & ", "
            If ChkMHB.Checked Then Result = Result & ChkMHB.Tag & ", "
            If TxtMHC.Text <> "" Then Result = Result & TxtMHC.Tag & TxtMHC.Text & ", "
            If TxtMHD.Text <> "" Then Result = Result & TxtMHD.Tag & TxtMHD.Text & ", "

            If ChkSmokeA.Checked Then Result = Result & ChkSmokeA.Tag & ", "
            If ChkSmokeB.Checked Then Result = Result & ChkSmokeB.Tag & ", "
            If TxtSmokeC.Text <> "" Then Result = Result & TxtSmokeC.Tag & TxtSmokeC.Text & ", "
            If TxtSmokeD.Text <> "" Then Result = Result & TxtSmokeD.Tag & TxtSmokeD.Text & ", "

            If ChkAlcA.Checked Then Result = Result & ChkAlcA.Tag & ", "
            If ChkAlcB.Checked Then Result = Result & ChkAlcB.Tag & ", "
            If TxtAlcC.Text <> "" Then Result = Result & TxtAlcC.Tag & TxtAlcC.Text & ", "
            If TxtAlcD.Text <> "" Then Result = Result & TxtAlcD.Tag & TxtAlcD.Text & ", "

            If ChkActiveA.Checked Then Result = Result & ChkActiveA.Tag & ", "
            If ChkActiveB.Checked Then Result = Result & ChkActiveB.Tag & ", "
            If TxtActiveC.Text <> "" Then Result = Result & TxtActiveC.Tag & TxtActiveC.Text & ", "
            If TxtActiveD.Text <> "" Then Result = Result & TxtActiveD.Tag & TxtActiveD.Text & ", "

            If ChkDietA.Checked Then Result = Result & ChkDietA.Tag & ", "
            If ChkDietB.Checked Then Result = Result & ChkDietB.Tag & ", "
            If TxtDietC.Text <> "" Then Result = Result & TxtDietC.Tag & TxtDietC.Text & ", "
            If TxtDietD.Text <> "" Then Result = Result & TxtDietD.Tag & TxtDietD.Text & ", "

            If ChkMentalA.Checked Then Result = Result & ChkMentalA.Tag & ", "
            If ChkMentalB.Checked Then Result = Result & ChkMentalB.Tag & ", "
            If TxtMentalC.Text <> "" Then Result = Result & TxtMentalC.Tag & TxtMentalC.Text & ", "
            If TxtMentalD.Text <> "" Then Result = Result & TxtMentalD.Tag & TxtMentalD.Text & ", "

            If TxtSummary.Text <> "" Then Result = Result & TxtSummary.Text & ", "

            ' TrimEnd drops the final ", ", and also any trailing spaces or commas the user typed.
            ' For example, ChkFHA checked and a summary of "fit" give Tag(ChkFHA) & ", fit". When
            ' nothing is filled in, the earlier extension is kept.
            If Result <> "" Then RCLifestyle.Extension = Result.TrimEnd(CChar(" "), CChar(","))

        End If
    End Sub

    ''' <summary>
    ''' Any non-empty text marks the comment entry and copies the whole text into its extension.
    ''' Clearing the box leaves the last value and extension in place.
    ''' </summary>
    Private Sub TxtComments_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtComments.TextChanged
        If TxtComments.Text <> "" Then
            RCComments.Value = 1
            RCComments.Extension = TxtComments.Text
        End If
    End Sub

End Class
