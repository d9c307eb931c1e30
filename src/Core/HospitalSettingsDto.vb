Namespace Cylaza.Mediware.CAS.Core

    ''' <summary>Hospital settings. The OP parameter screen only creates it.</summary>
    Public Class HospitalSettingsDto
    End Class

End Namespace
