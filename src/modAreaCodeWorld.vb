Module modAreaCodeWorld

    ' The user's license key, as read from and written to Settings.xml.
    Public License_Key As String

    Public Sub SaveSetting()

        Dim ds As New DataSet

        Try

            ' The same shape that the form's Setting() reads: one table, one row, LICENSEKEY.
            ds.Tables.Add("Settings").Columns.Add("LICENSEKEY")
            ds.Tables.Item(0).Rows.Add(New Object() {License_Key})
            ds.WriteXml("Settings.xml")

        Finally
            ds.Dispose()
        End Try

    End Sub

    Public Function IsConnectionAvailable() As Boolean

        Try

            ' The web service's own URL, from the same setting that the proxy reads.
            Dim Request As System.Net.WebRequest = System.Net.WebRequest.Create(New AreaCodeWorldWebService.AreaCodeWorldWebService().Url)
            Request.GetResponse().Close()
            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function

End Module
