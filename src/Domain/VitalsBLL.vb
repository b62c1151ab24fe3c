Namespace Datamate.Mediware.CAS.Domain

    ''' <summary>The normal ranges of the vital signs, kept by age band.</summary>
    Public Class VitalsBLL

        ''' <summary>
        ''' The normal ranges that apply to a patient. For an in-patient ("IP") the page passes only
        ''' the admission, and the patient and age are read from it.
        ''' </summary>
        Public Function GetVitalsRange(ByVal ipNo As String, ByVal ptNo As String, ByVal sex As String, ByVal age As String, ByVal patientType As String) As DataTable
            Return GetTable("SELECT r.* FROM inpatient a JOIN patient p ON p.pt_no = a.pt_no " &
                "JOIN vitals_range r ON p.ptn_yearage BETWEEN r.vr_agefrom AND r.vr_ageto WHERE a.ip_no = @p0 ORDER BY r.vr_agefrom", ipNo)
        End Function

    End Class

End Namespace
