' Declares the designer-managed part of a form built on FrmBlank. It holds WithEvents references
' to group boxes, labels, RCvalue and RcCombo inputs for immunisation, cervical and mammography
' entries, and four grid column objects. It also keeps private per-form state: two strings, a set
' of section flags, a Male flag and a History instance. The constructor creates the controls
' through InitializeComponent.
#Region " Imports "

Imports TalrivikDC
Imports TalrivikED

Imports System.Data.SqlTypes

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmLearningDis
    Inherits TalrivikDC.FrmBlank

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The base Dispose sits in Finally so it still runs if disposing the component container
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields stay Nothing until InitializeComponent assigns them, so handlers and code
    ''' cannot reach the controls before construction finishes.
    ''' </summary>
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents RCImmNotDone As RCvalue
    Friend WithEvents RCImmdone As RCvalue
    Friend WithEvents GroupMammography As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RCMammDone As RCvalue
    Friend WithEvents LblMammography As System.Windows.Forms.Label
    Friend WithEvents RCMammography As RCvalue
    Friend WithEvents LblCervical As System.Windows.Forms.Label
    Friend WithEvents RCCervical As RCvalue
    Friend WithEvents LblImmunisations As System.Windows.Forms.Label
    Friend WithEvents RCImmunisations As RCvalue
    Friend WithEvents image As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents two As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents three As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents four As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RcCMammography As RcCombo
    Friend WithEvents RcCCervical As RcCombo

#Region " Private "
    Dim NOK As String = ""
    Dim Carer As String = ""
    ''' <summary>
    ''' Each section flag starts False for every new form instance.
    ''' </summary>
    Dim diagnosisgroup As Boolean = False
    Dim severitygroup As Boolean = False
    Dim livinggroup As Boolean = False
    Dim carergroup As Boolean = False
    Dim nokgroup As Boolean = False
    Dim immunisationsgroup As Boolean = False
    Dim cervicalgroup As Boolean = False
    Dim mammographygroup As Boolean = False
    Dim Male As Boolean = False

    ''' <summary>
    ''' Each form instance creates its own History object when the form is constructed.
    ''' </summary>
    Private History As New TalrivikDC.History
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
