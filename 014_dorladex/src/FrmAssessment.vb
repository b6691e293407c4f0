Imports System.Data.SqlClient
Imports Talrivik
Imports dorladex.Main

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class FrmAssessment
    Inherits TalrivikDC.FrmBlank

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so any method in this class with a Handles clause naming this field is
    ''' attached to whichever instance is assigned, and assigning a new instance moves those
    ''' handlers to it.
    ''' </summary>
    Friend WithEvents TxtComments As TextBox
    Friend WithEvents RCComments As TalrivikDC.RCvalue
    Friend WithEvents Label27 As Label
    Friend WithEvents GroupBox41 As GroupBox
    Friend WithEvents RcCVunGroup As TalrivikDC.RcCombo
    Friend WithEvents Label28 As Label
    Friend WithEvents RCFHDiabetes As TalrivikDC.RCvalue
    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these button fields, and
    ''' replacing one also rewires its WithEvents handlers.
    ''' </summary>
    Friend WithEvents BtnNxtSocial As Button
    Friend WithEvents BtnBackExam As Button
    Friend WithEvents BtnNxtExam As Button
    Friend WithEvents BtnBackFH As Button
    Friend WithEvents BtnNxtFH As Button
    Friend WithEvents BtnBackLife As Button
    Friend WithEvents BtnNxtLife As Button
    Friend WithEvents BtnBackScreen As Button
    Friend WithEvents BtnNxtScreen As Button
    Friend WithEvents BtnBackMental As Button
    Friend WithEvents BtnNxtMental As Button
    Friend WithEvents BtnBackRisk As Button
    Friend WithEvents BtnNxtRisk As Button
    Friend WithEvents BtnBackAdvice As Button
    Friend WithEvents BtnNxtAdvice As Button
    Friend WithEvents BtnBackRef As Button
    Friend WithEvents BtnNxtRef As Button
    Friend WithEvents BtnBackConsent As Button
    ''' <summary>
    ''' Like every field here, it holds Nothing until an instance is assigned, so using its members
    ''' before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents RCKWComplete As TalrivikDC.RCvalue
    Friend WithEvents Label35 As Label
    Friend WithEvents BtnBMI As Button

End Class
