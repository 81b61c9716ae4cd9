Namespace Cylaza.Mediware.CAS.Domain

    Public Class EClaimBLL

        ''' <summary>The e-claim setting of that name in column paramvalue; no row when it is not set.</summary>
        Public Function GetParmval(ByVal paramName As String) As DataTable
            Return Query("SELECT param_value AS paramvalue FROM eclaim_settings WHERE param_name = ?", paramName)
        End Function

        ''' <summary>"Y" when the installation runs several hospitals (setting MultiHospital), else "N".</summary>
        Public Function GetMultihosp() As String
            Dim setting As DataTable = GetParmval("MultiHospital")
            If setting.Rows.Count > 0 AndAlso UCase(setting.Rows(0)("paramvalue").ToString()) = "Y" Then
                Return "Y"
            End If
            Return "N"
        End Function

    End Class

End Namespace
