''' <summary>
''' The current consultation: the patient's record as the clinical system hands it to the
''' template, and the flags the templates set in their constructors to ask for more of it.
''' </summary>
Public Module Main

    Public Enum ClinSystem
        EMIS = 3
        iSOFT = 4
    End Enum

    ''' <summary>True when no record could be opened; the templates then close at Load.</summary>
    Public AbortFlag As Boolean
    ''' <summary>"name - CHI number", shown in the template's title.</summary>
    Public PatientName As String = ""
    ''' <summary>The patient's date of birth.</summary>
    Public PatientAge As Date
    Public ClinicalSystem As Integer
    Public DateConsult As Date = Today
    Public PracticeName As String = ""
    Public PracticeTel As String = ""

    ' Set by the templates in their constructors, read when the record is loaded.
    Public Prescriptions As Boolean
    Public Repeats As Boolean
    Public CareValues As Boolean
    Public LoadDemographics As Boolean
    Public LoadPracticeInfo As Boolean

    Public ClinicalHistory As DataTable = NewTable("ClinicalHistory", "StartDate", GetType(Date), "DateRecorded", GetType(Date),
        "ReadCode", GetType(String), "ReadCodeDescription", GetType(String), "ReadCodeMeaningExtension", GetType(String),
        "Priority", GetType(Integer), "Value", GetType(Double))
    Public PrescribingHistory As DataTable = NewTable("PrescribingHistory", "Date", GetType(Date), "BNFChapter", GetType(String),
        "DrugName", GetType(String), "Acute", GetType(Boolean), "Inactive", GetType(Boolean))

    Friend Record As NewGpass.Record

    Private Function NewTable(ByVal name As String, ByVal ParamArray columns() As Object) As DataTable
        NewTable = New DataTable(name)
        For i As Integer = 0 To columns.Length - 1 Step 2
            NewTable.Columns.Add(CStr(columns(i)), CType(columns(i + 1), Type))
        Next
    End Function

    ''' <summary>The score at the head of a result such as "6 - Positive".</summary>
    Public Function GetValue(ByVal s As String) As String
        Return Trim(Split(s, "-")(0))
    End Function

    ''' <summary>The first number in an extension such as "BMI 27"; 0 when there is none.</summary>
    Public Function GetScore(ByVal s As String) As Double
        Dim m = System.Text.RegularExpressions.Regex.Match(If(s, ""), "\d+(\.\d+)?")
        Return If(m.Success, Val(m.Value), 0)
    End Function

    ''' <summary>Opens the record the clinical system names and sets the patient context.</summary>
    Public Sub OpenRecord()
        Try
            Record = New NewGpass.Record(NewGpass.Record.RecordFile)
        Catch ex As Exception
            Console.Error.WriteLine("No patient record could be opened: " & ex.Message)
            AbortFlag = True
            Return
        End Try
        AbortFlag = False
        ClinicalSystem = Clinical.GPASS
        DateConsult = Today
        FrmBlank.p = Record.Patient(LoadDemographics)
        PatientName = FrmBlank.p.FullName() & " - " & FrmBlank.p.CHINumber
        PatientAge = FrmBlank.p.DateOfBirth
        If LoadPracticeInfo Then
            PracticeName = Record.PracticeName
            PracticeTel = Record.PracticeTel
        End If
    End Sub

    ''' <summary>Fills ClinicalHistory (and PrescribingHistory when asked for) from the record.</summary>
    Friend Sub LoadHistory(ByVal form As FrmBlank)
        ClinicalHistory.Clear()
        For Each r As DataRow In Record.History.Rows
            ClinicalHistory.Rows.Add(r("StartDate"), r("DateRecorded"), r("ReadCode"), r("ReadCodeDescription"), r("ReadCodeMeaningExtension"), r("Priority"), r("Value"))
            form.LocalAddHistoryRow(If(IsDBNull(r("StartDate")), Nothing, r("StartDate")), If(IsDBNull(r("DateRecorded")), Nothing, r("DateRecorded")),
                If(IsDBNull(r("ReadCodeDescription")), "", r("ReadCodeDescription")), If(IsDBNull(r("ReadCodeMeaningExtension")), "", r("ReadCodeMeaningExtension")),
                If(IsDBNull(r("ReadCode")), "", r("ReadCode")), If(IsDBNull(r("Priority")), "", r("Priority")), If(IsDBNull(r("Value")), 0, r("Value")))
        Next
        PrescribingHistory.Clear()
        If Prescriptions Then
            ' Repeat scripts are told apart from acute ones only when the template asks for repeats.
            For Each r As DataRow In Record.Prescriptions.Rows
                PrescribingHistory.Rows.Add(r("Date"), r("BNFChapter"), r("DrugName"), If(Repeats, r("Acute"), DBNull.Value), If(Repeats, r("Inactive"), DBNull.Value))
            Next
        End If
    End Sub

End Module

''' <summary>The clinical systems a template runs on, as Main.ClinicalSystem holds them.</summary>
Public Enum Clinical
    GPASS = 1
    Vision = 2
End Enum

Namespace Enums
    Public Enum ClinicalSystems
        ClinicaWTest = 5
    End Enum
End Namespace

''' <summary>The patient's popup flags in the clinical system.</summary>
Public Module gpasscode

    ''' <summary>"1" or "0"; "0" for a flag the patient does not have.</summary>
    Public Function GetPatientFlag(ByVal p As NewGpass.Patient, ByVal flagName As String) As String
        Dim v As String = Main.Record.GetFlag(flagName)
        Return If(v = "", "0", v)
    End Function

    ''' <summary>Stores the flag in the patient's record; True once stored.</summary>
    Public Function SetPatientFlag(ByVal p As NewGpass.Patient, ByVal flagName As String, ByVal value As String) As Boolean
        Main.Record.SetFlag(flagName, value)
        Return True
    End Function

End Module

''' <summary>One row of the coded history.</summary>
Public Class ReadCodeEvent
    Public StartDate As Date
    Public DateRecorded As Date
    Public ReadCode As String
    Public ReadCodeDescription As String
    Public ReadCodeMeaningExtension As String
    Public Priority As Integer
    Public Value As Double
End Class

''' <summary>One prescription.</summary>
Public Class PrescribingEvent
    Public PDate As Date
    Public BNFChapter As String
    Public DrugName As String
    Public Acute As Boolean
    Public Inactive As Boolean
End Class

''' <summary>Orders a history grid's rows newest first by the date in their first cell.</summary>
Public Class NewestFirst
    Implements IComparer

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Return Date.Compare(CDate(y.Cells(0).Value), CDate(x.Cells(0).Value))
    End Function
End Class
