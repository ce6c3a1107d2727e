Partial Public Class frmFreeLicense

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If txtLicenseKey.Text = "" Then
            MsgBox("Please enter license key.", MsgBoxStyle.Exclamation, "AreaCodeWorld Message")
            Exit Sub
        End If

        ' The key is stored as given; the lookup checks its format. The main form
        ' shows it once this dialog closes.
        License_Key = txtLicenseKey.Text
        SaveSetting()
        Close()

    End Sub

End Class
