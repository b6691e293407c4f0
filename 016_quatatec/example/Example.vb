' Example: opens 016's referral dialog as a template would, on the patient record the clinical
' system names. Arguments: the record, then the diagnosis, prescriptions, treatment and clinic.
Module Example

    Sub Main(ByVal args() As String)
        TalrivikDC.Main.LoadDemographics = True
        TalrivikDC.Main.LoadPracticeInfo = True
        TalrivikDC.Main.OpenRecord()
        If TalrivikDC.Main.AbortFlag Then Return
        Call New quatatec.FrmReferral(args(1), args(2), args(3), args(4)).ShowDialog()
    End Sub

End Module
