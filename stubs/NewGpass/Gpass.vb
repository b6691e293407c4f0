' Stand-in for the GPASS clinical system (namespace NewGpass), which can't be had here. It plays
' that system on this machine: one patient's record is one XML file (a DataSet's XML) holding the
' demographics, practice, clinicians, coded history, prescriptions and popup flags. The record is
' read when a template starts and written back whenever an entry is filed or a flag is set.
Imports System.Data

Namespace NewGpass

    Public Enum EnumSex
        Unknown
        Male
        Female
    End Enum

    Public Class Clinician
        Public Name As String = ""
    End Class

    Public Class Patient
        Public Surname As String = ""
        Public Forename As String = ""
        Public Address1 As String = ""
        Public Address2 As String = ""
        Public Address3 As String = ""
        Public Address4 As String = ""
        Public Address5 As String = ""
        Public Postcode As String = ""
        Public Phone As String = ""
        Public EmailAddress As String = ""
        Public DateOfBirth As Date = DateTime.MinValue
        ''' <summary>Digits as text, so a leading zero is kept; "0" when unknown.</summary>
        Public CHINumber As String = "0"
        Public Sex As EnumSex = EnumSex.Unknown
        Public SeenByClinician As Clinician

        Public Function FullName() As String
            Return Trim(Forename & " " & Surname)
        End Function
    End Class

    ''' <summary>One patient's record, as the clinical system keeps it.</summary>
    Public Class Record
        ''' <summary>The record the clinical system hands the template: the program's first argument.</summary>
        Public Shared RecordFile As String = If(Environment.GetCommandLineArgs().Length > 1, Environment.GetCommandLineArgs()(1), "")

        Public ReadOnly File As String
        Public ReadOnly Data As New DataSet("Record")

        Public Sub New(ByVal file As String)
            Me.File = file
            Dim t As DataTable = Data.Tables.Add("Patient")
            For Each c As String In {"Surname", "Forename", "Address1", "Address2", "Address3", "Address4", "Address5", "Postcode", "Phone", "EmailAddress", "CHINumber", "Sex", "SeenBy"}
                t.Columns.Add(c, GetType(String))
            Next
            t.Columns.Add("DateOfBirth", GetType(Date))
            t = Data.Tables.Add("Practice")
            t.Columns.Add("Name", GetType(String))
            t.Columns.Add("Tel", GetType(String))
            Data.Tables.Add("Clinician").Columns.Add("Name", GetType(String))
            t = Data.Tables.Add("History")
            t.Columns.Add("StartDate", GetType(Date))
            t.Columns.Add("DateRecorded", GetType(Date))
            For Each c As String In {"ReadCode", "ReadCodeDescription", "ReadCodeMeaningExtension", "RCtermID", "RCtermIDE", "Units", "QualifierType", "QualifierValue", "EpisodeType", "Clinician", "ConsultationType"}
                t.Columns.Add(c, GetType(String))
            Next
            t.Columns.Add("Priority", GetType(Integer))
            t.Columns.Add("Value", GetType(Double))
            t = Data.Tables.Add("Prescription")
            t.Columns.Add("Date", GetType(Date))
            t.Columns.Add("BNFChapter", GetType(String))
            t.Columns.Add("DrugName", GetType(String))
            t.Columns.Add("Acute", GetType(Boolean))
            t.Columns.Add("Inactive", GetType(Boolean))
            t = Data.Tables.Add("Flag")
            t.Columns.Add("Name", GetType(String))
            t.Columns.Add("Value", GetType(String))
            Data.ReadXml(file, XmlReadMode.IgnoreSchema)
        End Sub

        Private Function Field(ByVal table As String, ByVal column As String) As Object
            If Data.Tables(table).Rows.Count = 0 Then Return DBNull.Value
            Return Data.Tables(table).Rows(0)(column)
        End Function

        Private Function Text(ByVal table As String, ByVal column As String) As String
            Dim v As Object = Field(table, column)
            Return If(IsDBNull(v), "", CStr(v))
        End Function

        ''' <summary>The patient, with name, CHI number, sex and date of birth; the address, phone, email
        ''' and the clinician who saw them only with demographics.</summary>
        Public Function Patient(ByVal demographics As Boolean) As Patient
            Dim p As New Patient With {.Surname = Text("Patient", "Surname"), .Forename = Text("Patient", "Forename")}
            If Text("Patient", "CHINumber") <> "" Then p.CHINumber = Text("Patient", "CHINumber")
            If Not IsDBNull(Field("Patient", "DateOfBirth")) Then p.DateOfBirth = Field("Patient", "DateOfBirth")
            [Enum].TryParse(Text("Patient", "Sex"), True, p.Sex)
            If demographics Then
                p.Address1 = Text("Patient", "Address1")
                p.Address2 = Text("Patient", "Address2")
                p.Address3 = Text("Patient", "Address3")
                p.Address4 = Text("Patient", "Address4")
                p.Address5 = Text("Patient", "Address5")
                p.Postcode = Text("Patient", "Postcode")
                p.Phone = Text("Patient", "Phone")
                p.EmailAddress = Text("Patient", "EmailAddress")
                If Text("Patient", "SeenBy") <> "" Then p.SeenByClinician = New Clinician With {.Name = Text("Patient", "SeenBy")}
            End If
            Return p
        End Function

        Public ReadOnly Property PracticeName As String
            Get
                Return Text("Practice", "Name")
            End Get
        End Property

        Public ReadOnly Property PracticeTel As String
            Get
                Return Text("Practice", "Tel")
            End Get
        End Property

        Public ReadOnly Property Clinicians As List(Of Clinician)
            Get
                Clinicians = New List(Of Clinician)
                For Each r As DataRow In Data.Tables("Clinician").Rows
                    Clinicians.Add(New Clinician With {.Name = CStr(r("Name"))})
                Next
            End Get
        End Property

        ''' <summary>The patient's coded history, one row an entry.</summary>
        Public ReadOnly Property History As DataTable
            Get
                Return Data.Tables("History")
            End Get
        End Property

        Public ReadOnly Property Prescriptions As DataTable
            Get
                Return Data.Tables("Prescription")
            End Get
        End Property

        ''' <summary>A popup flag's value, or "" for a flag the patient does not have.</summary>
        Public Function GetFlag(ByVal name As String) As String
            For Each r As DataRow In Data.Tables("Flag").Select()
                If String.Equals(CStr(r("Name")), name, StringComparison.OrdinalIgnoreCase) Then Return CStr(r("Value"))
            Next
            Return ""
        End Function

        Public Sub SetFlag(ByVal name As String, ByVal value As String)
            For Each r As DataRow In Data.Tables("Flag").Select()
                If String.Equals(CStr(r("Name")), name, StringComparison.OrdinalIgnoreCase) Then r.Delete()
            Next
            Data.Tables("Flag").Rows.Add(name, value)
            Save()
        End Sub

        ''' <summary>Files one coded entry into the history (a row of the History table's columns).</summary>
        Public Sub AddEntry(ByVal entry As DataRow)
            History.Rows.Add(entry)
            Save()
        End Sub

        Private Sub Save()
            Data.AcceptChanges()
            Data.WriteXml(File)
        End Sub
    End Class

End Namespace
