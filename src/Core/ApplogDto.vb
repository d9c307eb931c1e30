Namespace Cylaza.Mediware.CAS.Core

    ''' <summary>One audit row: who did what, in which module and branch, on which day.</summary>
    Public Class ApplogDto
        Public Property APC_TYPE As String
        Public Property APC_MODULE As String
        Public Property APC_ACTION As String
        Public Property APD_DATE As Date
        Public Property US_CODE As String
        Public Property CREATED_US_CODE As String
        Public Property apc_mhcode As String
    End Class

End Namespace
