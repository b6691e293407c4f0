Imports System.Windows.Forms

''' <summary>
''' A coded tick box: the caption the user ticks, its status mark, and a value box on items that
''' carry a value. A ticked box is filed into the record, with its properties, when the template is saved.
''' </summary>
Public Class RCvalue
    Inherits UserControl

    Public Event ValueChange()

    Public ReadOnly LblStatus As New StatusMark With {.Dock = DockStyle.Left, .Width = 16, .ImageAlign = Drawing.ContentAlignment.MiddleCenter}
    Public ReadOnly vTextBox As New TextBox With {.Dock = DockStyle.Right, .Width = 60, .Visible = False}
    Private ReadOnly Box As New CheckBox With {.Dock = DockStyle.Fill}
    Private mValue As Short
    Private Hidden As Boolean

    Public Property ReadCode As String
    Public Property RCtermID As String
    Public Property RCtermIDE As String
    Public Property Description As String
    Public Property Extension As String
    ''' <summary>Fixed text, filed with the extension, that tells apart items sharing one code.</summary>
    Public Property HiddenExt As String
    Public Property Units As String
    Public Property QualifierType As String
    Public Property QualifierValue As String
    Public Property Priority As Short
    ''' <summary>The entry's date; the designers' New Date(0) means the consultation date.</summary>
    Public Property StartDate As Date
    Public Property Visibility As Boolean
    Public Property EpisodeType As String
    Public Property EpisodeTypeFlag As Boolean
    Public Property LabelStatus As String
    Public Property SetToolTip As String

    Public Sub New()
        Controls.Add(Box)
        Controls.Add(vTextBox)
        Controls.Add(LblStatus)
        AddHandler Box.CheckedChanged, Sub() Value = If(Box.Checked, 1S, 0S)
    End Sub

    ''' <summary>
    ''' An item its template hides (a holder of a group's status) still shows its mark, alone, at
    ''' its own place in its parent, while it has one. Visible also reads False on a page not shown,
    ''' so the item goes by what was set on it.
    ''' </summary>
    Protected Overrides Sub SetVisibleCore(ByVal value As Boolean)
        MyBase.SetVisibleCore(value)
        Hidden = Not value
        PlaceMark()
    End Sub

    Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
        MyBase.OnParentChanged(e)
        PlaceMark()
    End Sub

    Private Sub PlaceMark()
        If Hidden AndAlso Parent IsNot Nothing Then
            LblStatus.Dock = DockStyle.None
            LblStatus.Bounds = New Drawing.Rectangle(Location, New Drawing.Size(16, Height))
            Parent.Controls.Add(LblStatus)
            LblStatus.BringToFront()
        ElseIf LblStatus.Parent IsNot Me Then
            LblStatus.Dock = DockStyle.Left
            Controls.Add(LblStatus)
        End If
    End Sub

    ''' <summary>The status mark; placed alone, outside its item, it shows only while it holds an image.</summary>
    Public Class StatusMark
        Inherits Label

        Public Shadows Property Image As Drawing.Image
            Get
                Return MyBase.Image
            End Get
            Set(ByVal v As Drawing.Image)
                MyBase.Image = v
                ShowIfMarked()
            End Set
        End Property

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            ShowIfMarked()
        End Sub

        Private Sub ShowIfMarked()
            Visible = TypeOf Parent Is RCvalue OrElse Image IsNot Nothing
        End Sub
    End Class

    ''' <summary>0 unticked, 1 ticked; every change raises ValueChange.</summary>
    Public Property Value As Short
        Get
            Return mValue
        End Get
        Set(ByVal v As Short)
            If v = mValue Then Return
            mValue = v
            Box.Checked = (v = 1)
            RaiseEvent ValueChange()
        End Set
    End Property

    Public Property Caption As String
        Get
            Return Box.Text
        End Get
        Set(ByVal v As String)
            Box.Text = v
        End Set
    End Property

    Public Property vText As String
        Get
            Return vTextBox.Text
        End Get
        Set(ByVal v As String)
            vTextBox.Text = v
        End Set
    End Property

    ''' <summary>False on items that carry a value: the value box is then shown.</summary>
    Public Property vTextStatus As Boolean
        Get
            Return Not vTextBox.Visible
        End Get
        Set(ByVal v As Boolean)
            vTextBox.Visible = Not v
        End Set
    End Property

End Class

''' <summary>One choice of an RcCombo.</summary>
Public Class rcclass
    Public Caption As String
    Public Description As String
    Public Priority As Short
    Public ReadCode As String
    Public RCtermID As String
    Public RCtermIDE As String

    Public Sub New(ByVal Caption As String, ByVal Description As String, ByVal Priority As Short, Optional ByVal p4 As String = "", Optional ByVal p5 As String = "", Optional ByVal ReadCode As String = "", Optional ByVal RCtermID As String = "", Optional ByVal RCtermIDE As String = "000000", Optional ByVal p9 As String = "")
        Me.Caption = Caption
        Me.Description = Description
        Me.Priority = Priority
        Me.ReadCode = ReadCode
        Me.RCtermID = RCtermID
        Me.RCtermIDE = RCtermIDE
    End Sub
End Class

''' <summary>
''' A coded drop-down: the choices are added with AddToList, key "0" being the blank one. The
''' chosen choice is the entry filed when the template is saved.
''' </summary>
Public Class RcCombo
    Inherits UserControl

    Public Event SelectedIndexChanged()

    Public ReadOnly LblStatus As New Label With {.Dock = DockStyle.Left, .Width = 16, .ImageAlign = Drawing.ContentAlignment.MiddleCenter}
    Public ReadOnly rclist As New List(Of rcclass)
    Private ReadOnly Box As New ComboBox With {.Dock = DockStyle.Fill, .DropDownStyle = ComboBoxStyle.DropDownList}

    Public Property ReadCode As String
    Public Property CText As String = ""
    Public Property Caption As String
    Public Property Description As String
    Public Property Extension As String
    Public Property HiddenExtension As String
    Public Property RCtermID As String
    Public Property RCtermIDE As String
    Public Property Priority As Short
    Public Property Value As Short
    Public Property StartDate As Date
    Public Property EpisodeType As String
    Public Property EpisodeTypeFlag As Boolean
    Public Property LabelStatus As String
    Public Property SetToolTip As String

    Public Sub New()
        Controls.Add(Box)
        Controls.Add(LblStatus)
        AddHandler Box.SelectedIndexChanged, AddressOf Choose
    End Sub

    Public Sub AddToList(ByVal item As rcclass, ByVal key As String)
        rclist.Add(item)
        Box.Items.Add(item.Caption)
    End Sub

    Private Sub Choose(ByVal sender As Object, ByVal e As EventArgs)
        Dim item As rcclass = rclist(Box.SelectedIndex)
        ReadCode = item.ReadCode
        CText = item.Caption
        Description = item.Description
        RCtermID = item.RCtermID
        RCtermIDE = item.RCtermIDE
        Priority = item.Priority
        RaiseEvent SelectedIndexChanged()
    End Sub

    ''' <summary>The chosen choice's text; "" for the blank one or none.</summary>
    Public Overrides Property Text As String
        Get
            Return CText
        End Get
        Set(ByVal v As String)
            MyBase.Text = v
        End Set
    End Property

End Class

''' <summary>The frame the templates group their coded items in.</summary>
Public Class SubmitFrame
    Inherits GroupBox
End Class

''' <summary>The "loading history" window shown while the record loads.</summary>
Public Class History
    Inherits Form

    Public Sub New()
        Text = "History"
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Drawing.Size(260, 60)
        Controls.Add(New Label With {.Text = "Loading history...", .Dock = DockStyle.Fill, .TextAlign = Drawing.ContentAlignment.MiddleCenter})
    End Sub
End Class

''' <summary>Shows a heading and a body of text.</summary>
Public Class InformationBox
    Inherits Form

    Public Sub New(ByVal Heading As String, ByVal Body As String)
        Text = Heading
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Drawing.Size(420, 300)
        Controls.Add(New TextBox With {.Text = Body, .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill})
        Controls.Add(New Label With {.Text = Heading, .Dock = DockStyle.Top, .Font = New Drawing.Font(Font, Drawing.FontStyle.Bold)})
    End Sub
End Class
