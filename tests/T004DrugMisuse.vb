Imports hi_drugmisuse

<TestFixture>
Public Class T004DrugMisuse

    <Test>
    Public Sub OpensOnThePatientsRecord()
        Dim r = NewRecord()
        AddHistory(r, "9k5..", "Drug misuse enhanced service commenced", "", #3/2/2026#)
        Using f = Open(New FrmDrugMisuse)
            Assert.That(f.FormLoaded)
            Assert.That(f.Text, Does.StartWith("(Drug Misuse) Alex Sample"))
        End Using
    End Sub

End Class
