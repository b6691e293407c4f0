Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' The window every template inherits: the tree of pages beside the tab control, the page notes,
''' the consultation's clinician, type and date, the patient's popup buttons and the Save/Cancel
''' toolbar. It opens the patient's record before Load, loads the history in the background after
''' Load, and files the ticked coded items into the record on Save.
''' </summary>
Public Class FrmBlank
    Inherits Form

    Public Declare Function SetForegroundWindow Lib "user32" (ByVal hWnd As IntPtr) As Boolean

    ''' <summary>The current patient.</summary>
    Public Shared p As NewGpass.Patient
    Public Shared HiGVersion As String = GetType(FrmBlank).Assembly.GetName().Version.ToString()
    Public Shared HiVVersion As String = HiGVersion
    ''' <summary>Every coded tick box and drop-down of the open template.</summary>
    Public Shared RcCollection As New List(Of RCvalue)
    Public Shared ComboCollection As New List(Of RcCombo)

    ''' <summary>The summary rows: label, date, comment and matched code.</summary>
    Public GridArray3(40, 3) As String
    Public GridArray4(20, 2) As String
    Public Heading As String
    Public Body As String
    Private mFormLoaded As Boolean
    Private Filed As Boolean
    Private ReadOnly Recorded As New Dictionary(Of Control, Image)

    Public WithEvents TreeView1 As TreeView
    Public WithEvents TabControl1 As TabControl
    Public WithEvents TabPage1 As TabPage
    Public WithEvents TabPage2 As TabPage
    Public WithEvents TabPage3 As TabPage
    Public WithEvents LblDefault As Label
    Public WithEvents GroupBox6 As GroupBox
    Public WithEvents GroupBox17 As GroupBox
    Public WithEvents GroupBox18 As GroupBox
    Public WithEvents CBoxClinician As ComboBox
    Public WithEvents CBoxConsult As ComboBox
    Public WithEvents SplitContainer1 As SplitContainer
    Public WithEvents Combo1 As PictureBox
    Public WithEvents Combo2 As PictureBox
    Public WithEvents Frame1 As PictureBox
    Public WithEvents Label22 As PictureBox
    Public WithEvents Label23 As PictureBox
    Public WithEvents Picture5 As PictureBox
    Public WithEvents Picture6 As PictureBox
    Public WithEvents RTFnotes As RichTextBox
    Public WithEvents LblVersion As Label
    Public WithEvents DateTimePicker1 As DateTimePicker
    Public WithEvents BtnEnable As Button
    Public WithEvents BtnDisable As Button
    Public WithEvents ClinicalNotes As TextBox
    Public WithEvents Splitter1 As Splitter
    Public WithEvents ToolTip1 As ToolTip
    Public WithEvents BackgroundWorker1 As BackgroundWorker
    Public WithEvents ToolStripButton6 As ToolStripButton
    Public WithEvents ToolStripButton7 As ToolStripButton

    Public Sub New()
        For i As Integer = 0 To GridArray3.GetUpperBound(0)
            For j As Integer = 0 To 3
                GridArray3(i, j) = ""
            Next
        Next
        For i As Integer = 0 To GridArray4.GetUpperBound(0)
            For j As Integer = 0 To 2
                GridArray4(i, j) = ""
            Next
        Next
        Font = New Font("Arial", 8.0!)
        ClientSize = New Size(830, 650)
        ToolTip1 = New ToolTip
        BackgroundWorker1 = New BackgroundWorker
        ' 014 shows these three while TabPage3 is among the pages, so they exist before any page is added.
        ClinicalNotes = New TextBox With {.Multiline = True, .Dock = DockStyle.Bottom, .Height = 80, .Visible = False}
        Splitter1 = New Splitter With {.Dock = DockStyle.Bottom, .Visible = False}
        GroupBox18 = New GroupBox With {.Dock = DockStyle.Bottom, .Height = 40, .Visible = False}
        GroupBox17 = New GroupBox With {.Dock = DockStyle.Bottom, .Height = 40, .Visible = False}
        TreeView1 = New TreeView With {.Dock = DockStyle.Fill}
        RTFnotes = New RichTextBox With {.Dock = DockStyle.Bottom, .Height = 220, .ReadOnly = True}
        TabControl1 = New Pages With {.Dock = DockStyle.Fill}
        LblDefault = New Label With {.AutoSize = True, .Location = New Point(4, 4)}
        GroupBox6 = New GroupBox With {.Size = Size.Empty}
        TabPage1 = New TabPage("Summary")
        TabPage2 = New TabPage
        TabPage3 = New TabPage
        TabPage1.Controls.Add(LblDefault)
        TabPage3.Controls.Add(GroupBox6)
        AddHandler TabControl1.ControlAdded, AddressOf TabControl1_ControlAdded
        TabControl1.TabPages.AddRange({TabPage1, TabPage2, TabPage3})
        SplitContainer1 = New SplitContainer With {.Dock = DockStyle.Fill, .FixedPanel = FixedPanel.Panel1}
        SplitContainer1.Panel1.Controls.AddRange({TreeView1, RTFnotes, GroupBox17, GroupBox18})
        SplitContainer1.Panel2.Controls.AddRange({TabControl1, Splitter1, ClinicalNotes})

        Dim Bar As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 30}
        CBoxClinician = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Size = New Size(157, 22)}
        CBoxConsult = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Size = New Size(157, 22)}
        DateTimePicker1 = New DateTimePicker With {.Format = DateTimePickerFormat.Short, .Width = 100}
        BtnEnable = New Button With {.Text = "Enable popup", .AutoSize = True, .Visible = False}
        BtnDisable = New Button With {.Text = "Disable popup", .AutoSize = True, .Visible = False}
        LblVersion = New Label With {.AutoSize = True, .Margin = New Padding(8, 8, 3, 0)}
        Bar.Controls.AddRange({CBoxClinician, CBoxConsult, DateTimePicker1, BtnEnable, BtnDisable, LblVersion})
        ToolStripButton6 = New ToolStripButton("Save")
        ToolStripButton7 = New ToolStripButton("Cancel")
        Dim Toolbar As New ToolStrip
        Toolbar.Items.AddRange({ToolStripButton6, ToolStripButton7})
        Controls.AddRange({SplitContainer1, Bar, Toolbar})
        SplitContainer1.SplitterDistance = 210

        Combo1 = New PictureBox
        Combo2 = New PictureBox
        Frame1 = New PictureBox
        Label22 = New PictureBox
        Label23 = New PictureBox
        Picture5 = New PictureBox
        Picture6 = New PictureBox
        AddHandler ToolStripButton6.Click, AddressOf ToolStripButton6_Click
        AddHandler ToolStripButton7.Click, AddressOf ToolStripButton7_Click
        AddHandler FormClosing, AddressOf FrmBlank_FormClosing
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf Loaded
    End Sub

    ''' <summary>
    ''' The templates are laid out in pixels for the font they were designed with. Mono measures that
    ''' font smaller and would shrink every page by the difference, cutting off its lower controls, so
    ''' a template keeps its designed size.
    ''' </summary>
    Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
    End Sub

    Protected Overrides ReadOnly Property ScaleChildren As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>True once the history has loaded and the template has shown it.</summary>
    Public ReadOnly Property FormLoaded As Boolean
        Get
            Return mFormLoaded
        End Get
    End Property

    ''' <summary>Opens the patient's record and gathers the coded items before the template's Load.</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Main.OpenRecord()
        If Not Main.AbortFlag Then
            For Each c As NewGpass.Clinician In Main.Record.Clinicians
                CBoxClinician.Items.Add(c.Name)
            Next
            If CBoxClinician.Items.Count > 0 Then CBoxClinician.SelectedIndex = 0
            CBoxConsult.Items.AddRange({"Surgery consultation", "Home visit", "Telephone consultation"})
            CBoxConsult.SelectedIndex = 0
        End If
        RcCollection.Clear()
        ComboCollection.Clear()
        Gather(Me)
        MyBase.OnLoad(e)
        If Not Main.AbortFlag Then BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub Gather(ByVal parent As Control)
        For Each c As Control In parent.Controls
            If TypeOf c Is RCvalue AndAlso Not RcCollection.Contains(c) Then RcCollection.Add(c)
            If TypeOf c Is RcCombo AndAlso Not ComboCollection.Contains(c) Then ComboCollection.Add(c)
            Gather(c)
        Next
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Main.LoadHistory(Me)
    End Sub

    Private Sub Loaded(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs)
        If e.Error IsNot Nothing Then Throw New ApplicationException("The history could not be loaded", e.Error)
        BackgroundWorker1_RunWorkerCompleted(sender, e)
        mFormLoaded = True
    End Sub

    ''' <summary>The templates show their history here, once it has loaded.</summary>
    Public Overridable Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs)
    End Sub

    ''' <summary>Called for each coded history row as it loads.</summary>
    Public Overridable Sub LocalAddHistoryRow(ByVal StartDate As Date, ByVal DateRecorded As Date, ByVal ReadCodeDescription As String, ByVal ReadCodeMeaningExtension As String, ByVal ReadCode As String, ByVal Priority As String, Optional ByVal Value As Double = 0)
    End Sub

    Public Overridable Sub TabControl1_ControlAdded(ByVal sender As Object, ByVal e As ControlEventArgs)
    End Sub

    ''' <summary>Save: files the ticked entries, once, and closes.</summary>
    Public Overridable Sub ToolStripButton6_Click(ByVal sender As Object, ByVal e As EventArgs)
        If Not Main.AbortFlag AndAlso Not Filed Then FileEntries()
        Filed = True
        Close()
    End Sub

    ''' <summary>Cancel: closes without filing.</summary>
    Public Overridable Sub ToolStripButton7_Click(ByVal sender As Object, ByVal e As EventArgs)
        Close()
    End Sub

    ''' <summary>Closing the window other than by Save files nothing.</summary>
    Public Overridable Sub FrmBlank_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    ''' <summary>
    ''' Files every ticked RCvalue, seen or hidden, on a removed page or made while saving, and
    ''' every RcCombo with a choice, as coded entries in the patient's record.
    ''' </summary>
    Private Sub FileEntries()
        Gather(Me)
        For Each rc As RCvalue In RcCollection
            If rc.Value = 1 Then File(rc.ReadCode, rc.RCtermID, rc.RCtermIDE, rc.Description, Trim(rc.HiddenExt & " " & rc.Extension), rc.vText, rc.Units,
                                       rc.QualifierType, rc.QualifierValue, rc.StartDate, rc.Priority, rc.EpisodeType)
        Next
        For Each cb As RcCombo In ComboCollection
            If cb.ReadCode <> "" Then File(cb.ReadCode, cb.RCtermID, cb.RCtermIDE, cb.Description, Trim(cb.HiddenExtension & " " & cb.Extension), "", "",
                                           "", "", cb.StartDate, cb.Priority, cb.EpisodeType)
        Next
    End Sub

    Private Sub File(ByVal ReadCode As String, ByVal TermID As String, ByVal TermIDE As String, ByVal Description As String, ByVal Extension As String,
                     ByVal vText As String, ByVal Units As String, ByVal QualifierType As String, ByVal QualifierValue As String,
                     ByVal StartDate As Date, ByVal Priority As Short, ByVal EpisodeType As String)
        Dim entry As DataRow = Main.Record.History.NewRow()
        ' A date the designer left at New Date(0) means the consultation date.
        entry("StartDate") = If(StartDate = Nothing, Main.DateConsult, StartDate)
        entry("DateRecorded") = Now
        entry("ReadCode") = ReadCode
        entry("ReadCodeDescription") = Description
        entry("ReadCodeMeaningExtension") = Extension
        entry("RCtermID") = TermID
        entry("RCtermIDE") = TermIDE
        If IsNumeric(vText) Then entry("Value") = CDbl(vText)
        entry("Units") = Units
        entry("QualifierType") = QualifierType
        entry("QualifierValue") = QualifierValue
        entry("Priority") = Priority
        entry("EpisodeType") = EpisodeType
        entry("Clinician") = CBoxClinician.Text
        entry("ConsultationType") = CBoxConsult.Text
        Main.Record.AddEntry(entry)
    End Sub

    ''' <summary>
    ''' Writes a summary row when Data starts with one of the candidate codes and the row is empty
    ''' or this entry is later than the one it holds.
    ''' </summary>
    Public Sub PopArray3(ByRef Row As Short, ByRef Data As String, ByRef Name As String, ByRef [date] As Date, ByRef RCextension As String, ByRef readcode As String, ByRef Code1 As String, ByRef Code2 As String, ByRef Code3 As String, ByRef Code4 As String, ByRef Code5 As String, ByRef Code6 As String, ByRef Code7 As String)
        Dim d As String = If(Data, "")
        For Each code As String In {readcode, Code1, Code2, Code3, Code4, Code5, Code6, Code7}
            If code <> "" AndAlso d.StartsWith(code) Then
                If GridArray3(Row, 1) = "" OrElse [date] > CDate(GridArray3(Row, 1)) Then
                    GridArray3(Row, 0) = Name
                    GridArray3(Row, 1) = [date].ToShortDateString()
                    GridArray3(Row, 2) = RCextension
                    GridArray3(Row, 3) = d
                End If
                Return
            End If
        Next
    End Sub

    ''' <summary>Records the item's status mark the first time it is asked for.</summary>
    Public Sub GetStatus(ByVal rc As RCvalue, ByVal lbl As Label)
        If Not Recorded.ContainsKey(rc) Then Recorded(rc) = rc.LblStatus.Image
    End Sub

    ''' <summary>Pass, Fail or Unknown marks the item; Back restores the mark GetStatus recorded.</summary>
    Public Sub ChangeStatus(ByVal Status As String, ByVal rc As RCvalue, ByVal lbl As Label)
        Select Case LCase(Status)
            Case "pass" : rc.LblStatus.Image = Mark(Color.Green)
            Case "fail" : rc.LblStatus.Image = Mark(Color.Red)
            Case "unknown" : rc.LblStatus.Image = Mark(Color.Gold)
            Case "back" : rc.LblStatus.Image = If(Recorded.ContainsKey(rc), Recorded(rc), Nothing)
        End Select
    End Sub

    ''' <summary>A plain one-colour status mark.</summary>
    Private Shared Function Mark(ByVal c As Color) As Image
        Mark = New Bitmap(12, 12)
        Using g As Graphics = Graphics.FromImage(Mark)
            g.FillEllipse(New SolidBrush(c), 1, 1, 10, 10)
        End Using
    End Function

    ''' <summary>
    ''' Assesses the read code information: an item whose code the summary (GridArray3 column 3)
    ''' holds is marked as found in its Visibility, the others as not found.
    ''' </summary>
    Public Sub RCChecks()
        For Each rc As RCvalue In RcCollection
            rc.Visibility = False
            For i As Integer = 0 To GridArray3.GetUpperBound(0)
                If rc.ReadCode <> "" AndAlso GridArray3(i, 3) <> "" AndAlso Strings.Left(GridArray3(i, 3), 5) = Strings.Left(rc.ReadCode, 5) Then rc.Visibility = True
            Next
        Next
    End Sub

    ''' <summary>Yellow background for the highlight fields: the items the summary found.</summary>
    Public Sub SetHighlight()
        For Each rc As RCvalue In RcCollection
            If rc.Visibility Then rc.BackColor = Color.LightYellow
        Next
    End Sub

    ''' <summary>
    ''' Entries without a date of their own take the consultation date when filed, so they follow
    ''' the new date; the template then moves its own date controls.
    ''' </summary>
    Public Sub SetDates()
        setdateslocal()
    End Sub

    Public Overridable Sub setdateslocal()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DateTimePicker1.ValueChanged
        Main.DateConsult = DateTimePicker1.Value.Date
        SetDates()
    End Sub

    ''' <summary>The latest history row of the item's code, as a balloon tooltip and a tick where the item has no mark yet.</summary>
    Public Sub ToolTipText(ByVal rc As RCvalue, Optional ByVal row As Integer = 0, Optional ByVal col As Integer = 0, Optional ByVal lbl As Label = Nothing)
        Dim last As DataRow = Latest(rc.ReadCode)
        If last Is Nothing Then
            rc.SetToolTip = rc.Caption & " has not been recorded"
        Else
            rc.SetToolTip = last("ReadCodeDescription") & If(IsDBNull(last("Value")), "", " " & last("Value")) & " was last recorded " & Dated(last).ToShortDateString()
            If rc.LblStatus.Image Is Nothing Then rc.LblStatus.Image = Mark(Color.Green)
            rc.Visibility = True
        End If
        Balloon(rc, rc.SetToolTip)
        If lbl IsNot Nothing Then Balloon(lbl, rc.SetToolTip)
    End Sub

    ''' <summary>The choice recorded last, as a balloon tooltip and a tick where the combo has no mark yet.</summary>
    Public Sub ToolTipText(ByVal combo As RcCombo)
        Dim chosen As rcclass = Nothing
        Dim chosenDate As Date
        For Each item As rcclass In combo.rclist
            Dim last As DataRow = Latest(item.ReadCode)
            If last IsNot Nothing AndAlso (chosen Is Nothing OrElse Dated(last) > chosenDate) Then
                chosen = item
                chosenDate = Dated(last)
            End If
        Next
        If chosen Is Nothing Then
            combo.SetToolTip = combo.Tag & " has not been recorded"
        Else
            combo.SetToolTip = chosen.Description & " was last recorded " & chosenDate.ToShortDateString()
            If combo.LblStatus.Image Is Nothing Then combo.LblStatus.Image = Mark(Color.Green)
        End If
        Balloon(combo, combo.SetToolTip)
    End Sub

    Private Function Latest(ByVal code As String) As DataRow
        If Len(code) < 5 Then Return Nothing
        Dim rows() As DataRow = Main.ClinicalHistory.Select("readcode like '" & Strings.Left(code, 5).Replace("'", "''") & "%'", "startdate desc")
        Return If(rows.Length = 0, Nothing, rows(0))
    End Function

    ''' <summary>A row's start date, or the date it was recorded when the start date is missing or before 1900.</summary>
    Protected Shared Function Dated(ByVal r As DataRow) As Date
        If IsDBNull(r("StartDate")) OrElse r("StartDate") < #1/1/1900# Then Return If(IsDBNull(r("DateRecorded")), Nothing, r("DateRecorded"))
        Return r("StartDate")
    End Function

    Private Sub Balloon(ByVal c As Control, ByVal text As String)
        ToolTip1.IsBalloon = True
        ToolTip1.SetToolTip(c, text)
    End Sub

    ''' <summary>This machine's default browser program: the BROWSER variable where set; "" when none is found.</summary>
    Public Function GetDefaultBrowser() As String
        Dim browser As String = Environment.GetEnvironmentVariable("BROWSER")
        If browser <> "" Then Return Split(browser, ":")(0)
        For Each candidate As String In {"/usr/bin/xdg-open", "/usr/bin/x-www-browser"}
            If IO.File.Exists(candidate) Then Return candidate
        Next
        Return ""
    End Function

End Class

''' <summary>
''' FrmBlank's tab control. The templates change page from controls on the page itself (TabPages.Clear,
''' then add one page); while the pages are removed Mono moves the active control onto the tab control,
''' whose Enter looks up the selected page, which may be gone, and throws. With no selected page
''' still there, there is nothing to enter.
''' </summary>
Public Class Pages
    Inherits TabControl

    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        If SelectedIndex >= 0 AndAlso SelectedIndex < TabCount Then MyBase.OnEnter(e)
    End Sub
End Class
