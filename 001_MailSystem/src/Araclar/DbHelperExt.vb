''' <summary>
''' DBHelper's calls on the UYS database: S_CONNECTIONEXC and S_PROVIDEREXC, set before the first call.
''' </summary>
Public Class DbHelperExt
    Inherits Araclar.DBHelper

    Public Shared S_CONNECTIONEXC As String = String.Empty
    Public Shared S_PROVIDEREXC As String = "System.Data.SqlClient"

    Protected Overrides ReadOnly Property Baglanti As String
        Get
            Return S_CONNECTIONEXC
        End Get
    End Property

    Protected Overrides ReadOnly Property Saglayici As String
        Get
            Return S_PROVIDEREXC
        End Get
    End Property
End Class
