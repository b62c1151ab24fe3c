Namespace Datamate.Mediware.CAS.Domain

    ''' <summary>The hospital master, written by the hospital system's administration.</summary>
    Public Class HospitalBLL

        ''' <summary>The hospitals with their names, addresses and phone, by hospital code.</summary>
        Public Function RetrieveAsDt() As DataTable
            Return GetTable("SELECT * FROM hospital ORDER BY ho_code")
        End Function

    End Class

End Namespace
