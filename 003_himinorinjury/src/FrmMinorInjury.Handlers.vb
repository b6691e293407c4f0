' Handles events for the minor injury form: history display, exiting with a check for an
' unrecorded consultation, version reporting, RCES status changes and setup after the background
' work finishes. The exit handler can stop the close by returning the tab control to its first
' page; otherwise it marks the form saved and hands off to the base class.
Imports EscroDC
Partial Public Class FrmMinorInjury
    Inherits EscroDC.FrmBlank

    'Required by the Windows Form Designer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Scans rows 0 to 40 and fills the first row with an empty date column, writing date,
    ''' description and comments into columns 0, 1 and 2. If no row in that range is empty, nothing
    ''' is written.
    ''' </summary>
    Private Sub PopHist(ByRef Name As Object, ByVal rcdate As Date, ByVal rcdescription As String, ByVal rccomments As String)
        Dim counter As Integer = 0
        While counter <= 40
            'try filling the desired array

            If Name(counter, 0) = "" Then
                'Put date in
                Name(counter, 0) = rcdate

                'put description in
                Name(counter, 1) = rcdescription
                Name(counter, 2) = rccomments

                Exit While
            End If
            counter += 1
        End While
    End Sub

    Private Sub BtnHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHistory.Click
        Dim HistForm As New FrmHistGrid
        ' HistArray holds FullHist only while the dialog is open, and clearing it afterwards stops
        ' repeated clicks from piling up copies.
        HistArray.Add(FullHist)
        HistForm.ShowDialog()
        HistArray.Clear()
        HistForm.Dispose()
    End Sub

    Overrides Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        exiting = True
        If Not saved Then
            ' The prompt only appears when neither RCES nor RCMIFollowup is set and some code in
            ' RcCollection has value 1. It is asked once, however many codes are set to 1.
            If RCES.Value = 0 And RCMIFollowup.Value = 0 Then
                For Each thisrc As RCvalue In RcCollection
                    If thisrc.Value = 1 Then
                        If MsgBox("This encounter has not been recorded as an enhanced services consultation and will not be included in your claims, do you wish to record this?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Minor Injury") = MsgBoxResult.Yes Then
                            ' Leaving only TabPage1 puts the user on that page, and Exit Sub skips
                            ' the base call, so the form stays open with saved still False.
                            TabControl1.TabPages.Clear()
                            TabControl1.Controls.Add(TabPage1)
                            Exit Sub
                        End If
                        Exit For
                    End If

                Next
            End If
            ' Reached when the user answers No or no code has value 1, so later exits skip the
            ' prompt.
            saved = True
        End If
        MyBase.ToolStripButton6_Click(sender, e)
    End Sub
    Public Function version() As String
        Dim myFVI As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)

        version = myFVI.FileMajorPart & "." & myFVI.FileMinorPart & "." & myFVI.FileBuildPart & "." & _
        myFVI.FilePrivatePart

    End Function
    Private Sub RCES_ValueChange() Handles RCES.ValueChange
        ' Changes made before the form has loaded leave the status alone. Value 1 reads the
        ' current status before moving it to "pass", value 0 moves it "back", and other values do
        ' nothing.
        If FormLoaded Then
            If RCES.Value = 1 Then
                GetStatus(RCES, LblDefault)
                ChangeStatus("pass", RCES, LblDefault)
            End If
            If RCES.Value = 0 Then
                ChangeStatus("back", RCES, LblDefault)
            End If
        End If
    End Sub
    Overrides Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object,
    ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Show_History()
        SetHighlight()
        ' History is disposed only after it has been shown and highlighted.
        History.Dispose()

        'CM3 Tooltips

        Dim r As RCvalue
        For Each r In RcCollection
            ' Every code gets a tooltip except "9N4Z.".
            If r.ReadCode <> "9N4Z." Then
                ToolTipText(r)
            End If
        Next
        Dim c As RcCombo
        For Each c In ComboCollection
            ToolTipText(c)
        Next
    End Sub
End Class
