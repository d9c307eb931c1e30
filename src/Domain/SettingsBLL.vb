Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>Settings business layer. The OP parameter screen only creates it.</summary>
    Public Class SettingsBLL
    End Class

End Namespace
