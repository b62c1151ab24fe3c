Namespace Datamate.Mediware.CAS.Domain

    ''' <summary>The patient registry of the hospital system; the flow sheet reads patients through InPatientBLL.</summary>
    Public Class PatientBLL
    End Class

    ''' <summary>The doctor master of the hospital system; the flow sheet calls nothing on it.</summary>
    Public Class DoctorBLL
    End Class

End Namespace
