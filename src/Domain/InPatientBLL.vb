Namespace Datamate.Mediware.CAS.Domain

    ''' <summary>Admissions (in-patients) and their patients, written by the hospital's admission desk.</summary>
    Public Class InPatientBLL

        ''' <summary>The patient of an admission as the admission print shows it: name, sex, age, birth date and admit date.</summary>
        Public Function GetPatientDataForAdmissionPrint(ByVal ipNo As String) As DataTable
            Return GetTable("SELECT a.ip_no, a.pt_no, a.admitdate, p.patientname, p.ptc_sex, p.ptn_yearage, p.ptn_monthage, p.ptn_dayage, p.ptd_dob " &
                "FROM inpatient a JOIN patient p ON p.pt_no = a.pt_no WHERE a.ip_no = @p0", ipNo)
        End Function

        ''' <summary>An admission with its patient's address.</summary>
        Public Function GetInPatientInfo(ByVal ipNo As String) As DataTable
            Return GetTable("SELECT a.*, p.address1, p.address2, p.address3 FROM inpatient a JOIN patient p ON p.pt_no = a.pt_no WHERE a.ip_no = @p0", ipNo)
        End Function

    End Class

End Namespace
