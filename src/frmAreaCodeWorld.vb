' Main window for looking up telephone NPA/NXX details through a web service and showing every
' returned field in its own text box. On load it warns when no internet connection is found, reads
' the license key from Settings.xml and closes itself if that fails. The shared License_Key value
' links the steps: Setting fills it, CheckPanel copies it into the license box on every
' activation, and a search first stores the typed key back through SaveSetting before Process
' calls the service. Toolbar buttons open the free-license and about dialogs, open a subscription
' page carrying the current key, or confirm and exit.
Partial Public Class frmAreaCodeWorld

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Runs the form on a single-threaded apartment, which Windows Forms needs for its message loop
    ''' and COM-based controls.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New frmAreaCodeWorld)
    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click

    End Sub

    Private Sub frmAreaCodeWorld_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A missing connection only warns; loading still continues to read the settings.
        If Not IsConnectionAvailable() Then
            MsgBox("Your internet connection is not available. Please connect before perform search.", MsgBoxStyle.Exclamation, "SymeZa Message")
        End If

        ' A false result means the settings file was missing or unreadable, so the form closes
        ' instead of running without a key.
        If Not Setting() Then
            Close()
        Else
            CheckPanel()
        End If

    End Sub

    ''' <summary>
    ''' Runs on load and on every activation, so any unsaved text typed in the license box is
    ''' replaced by the stored License_Key whenever the window regains focus.
    ''' </summary>
    Private Sub CheckPanel()

        txtLicense.Text = License_Key

        ' An empty key hides the toolbar button at index 1; any non-empty key shows it again.
        If License_Key = "" Then
            ToolBar1.Buttons.Item(1).Visible = False
        Else
            ToolBar1.Buttons.Item(1).Visible = True
        End If


    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click


        txtCBSACountyCode.Text = ""
        txtCity.Text = ""
        txtCompany.Text = ""
        txtCountry.Text = ""
        txtCountryPopulation.Text = ""
        txtCounty.Text = ""
        txtCreditsAvailable.Text = ""
        txtFIPSCountyCode.Text = ""
        txtLATA.Text = ""
        txtLatitude.Text = ""
        ' Only the box is cleared: License_Key keeps its value, so the next activation puts the
        ' key back.
        txtLicense.Text = ""
        txtLongitude.Text = ""
        txtLookupNPA.Text = ""
        txtLookupNXX.Text = ""
        txtMessage.Text = ""
        txtMSACountyCode.Text = ""
        txtNewNPA.Text = ""
        txtNPA.Text = ""
        txtNXX.Text = ""
        txtNXXIntroVersion.Text = ""
        txtNXXUseType.Text = ""
        txtObservesDST.Text = ""
        txtOCN.Text = ""
        txtOverlay.Text = ""
        txtPMSACountyCode.Text = ""
        txtRateCenter.Text = ""
        txtRCHorizontal.Text = ""
        txtRCVertical.Text = ""
        txtState.Text = ""
        txtSwitchCLLI.Text = ""
        txtTimeZone.Text = ""
        txtZIPCodeCount.Text = ""
        txtZIPCodeFrequency.Text = ""
        txtZIPPostal.Text = ""

    End Sub

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click


        If txtLicense.Text = "" Then
            MsgBox("Please enter license key.", MsgBoxStyle.Exclamation, "AreaCodeWorld Message")
            Exit Sub
        End If

        ' The trimmed key needs at least 12 characters, but the prefix test below reads the
        ' untrimmed text, so a key with a leading space fails it.
        If txtLicense.Text.Trim().Length < 12 Then
            MsgBox("Invalid license key.", MsgBoxStyle.Exclamation, "AreaCodeWorld Message")
            Exit Sub
        Else
            If txtLicense.Text.Substring(0, 2) <> "07" Then
                MsgBox("Invalid license key", MsgBoxStyle.Exclamation, "AreaCodeWorld Message")
                Exit Sub
            End If

        End If

        If txtLookupNPA.Text.Trim = "" Then
            MsgBox("NPA cannot be empty.", MsgBoxStyle.Exclamation, "AreaCodeWorld Message")
            Exit Sub
        End If

        If txtLookupNXX.Text.Trim = "" Then
            MsgBox("NXX cannot be empty.", MsgBoxStyle.Exclamation, "AreaCodeWorld Message")
            Exit Sub
        End If


        ' The key is stored before the query, so it is saved even when the lookup itself fails.
        SaveSetting()
        Process()

    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        Select Case e.Button.Text
            Case "Free License"
                Dim FreeLicenseForm As New frmFreeLicense
                FreeLicenseForm.Owner = Me
                FreeLicenseForm.ShowDialog(Me)
                ' Under Mono, Activated does not reliably follow the dialog's closing: show the key now.
                CheckPanel()
                FreeLicenseForm = Nothing
            Case "Subscribe"
                ' The current License_Key, not the text in the box, is appended to the
                ' subscription address.
                System.Diagnostics.Process.Start("http://www.symeza.com/subscribe.aspx?packageid=5&license=" & License_Key)
            Case "About"
                Dim AboutForm As New frmAbout
                AboutForm.Owner = Me
                AboutForm.ShowDialog(Me)
                AboutForm = Nothing
            Case "Exit"
                If MsgBox("Do you want to Exit?", vbYesNo Or vbExclamation, "Confirm") = vbYes Then
                    Close()
                End If

        End Select

    End Sub

    Private Sub SaveSetting()


        Try

            ' The shared value is updated before the module-level SaveSetting runs, which
            ' presumably persists it; any exception is shown here and does not stop Process from
            ' running.
            License_Key = txtLicense.Text
            AreaCodeWorldDesktop.SaveSetting()

        Catch ex As Exception

            MsgBox("SaveSetting-" & ex.Message, MsgBoxStyle.Exclamation, "AreaCodeWorld Message")

        End Try

    End Sub

    Private Sub Process()


        Dim AreaCodeWorldService As New AreaCodeWorldWebService.AreaCodeWorldWebService
        Dim Result As New AreaCodeWorldWebService.AREACODEWORLD

        Try


            ' NPA, NXX and license text are passed exactly as typed, untrimmed, although the
            ' validation checked trimmed values.
            Result = AreaCodeWorldService.AreaCodeWorld(txtLookupNPA.Text, txtLookupNXX.Text, txtLicense.Text)

            txtCBSACountyCode.Text = Result.CBSA_COUNTY_CODE
            txtCreditsAvailable.Text = Result.CREDITSAVAILABLE
            txtMessage.Text = Result.MESSAGE
            txtCompany.Text = Result.COMPANY
            txtCountry.Text = Result.COUNTRY
            txtCountryPopulation.Text = Result.COUNTRY_POPULATION
            txtCounty.Text = Result.COUNTY
            txtFIPSCountyCode.Text = Result.FIPS_COUNTY_CODE
            txtCity.Text = Result.CITY
            txtLATA.Text = Result.LATA
            txtMSACountyCode.Text = Result.MSA_COUNTY_CODE
            txtNewNPA.Text = Result.NEW_NPA
            txtNPA.Text = Result.NPA
            txtNXX.Text = Result.NXX
            txtNXXIntroVersion.Text = Result.NXX_INTRO_VERSION
            txtNXXUseType.Text = Result.NXX_USE_TYPE
            txtObservesDST.Text = Result.OBSERVES_DST
            txtOCN.Text = Result.OCN
            txtOverlay.Text = Result.OVERLAY
            txtPMSACountyCode.Text = Result.PMSA_COUNTY_CODE
            txtLatitude.Text = Result.LATITUDE
            txtLongitude.Text = Result.LONGITUDE
            txtRateCenter.Text = Result.RATE_CENTER
            txtRCHorizontal.Text = Result.RC_HORIZONTAL
            txtRCVertical.Text = Result.RC_VERTICAL
            txtState.Text = Result.STATE
            txtZIPCodeCount.Text = Result.ZIPCODE_COUNT
            txtTimeZone.Text = Result.TIME_ZONE
            txtZIPCodeFrequency.Text = Result.ZIPCODE_FREQUENCY
            txtZIPPostal.Text = Result.ZIPCODE_POSTALCODE
            txtSwitchCLLI.Text = Result.SWITCH_CLLI

            ' Every box is filled before these checks, so results stay visible even when a warning
            ' follows; a non-empty service message skips the credit checks.
            If Result.MESSAGE <> "" Then
                MsgBox(Result.MESSAGE, MsgBoxStyle.Exclamation, "AreaCodeWorld Message")
                Exit Sub
            End If
            ' Example: credits "5" gives the low-credit notice, "0" gives the no-credit notice,
            ' and "11" gives none; a value CDbl cannot convert raises an exception that the
            ' handler below reports with the "Process-" prefix.
            If (CDbl(Result.CREDITSAVAILABLE) <= 10.0 And CDbl(Result.CREDITSAVAILABLE) > 0) Then
                MsgBox("You have less than 10 credits available in your free license account. Please click subcribe button to get more credits", MsgBoxStyle.Information, "AreaCodeWorld Message")
                Exit Sub
            End If

            If (CDbl(Result.CREDITSAVAILABLE) = 0) Then
                MsgBox("You have no credit to perform query. Please click subcribe button to get more credits", MsgBoxStyle.Information, "AreaCodeWorld Message")
                Exit Sub
            End If
        Catch ex As Exception

            MsgBox("Process-" & ex.Message, MsgBoxStyle.Exclamation, "AreaCodeWorld Message")

        End Try
    End Sub

    Private Sub frmAreaCodeWorld_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        CheckPanel()

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        System.Diagnostics.Process.Start("http://www.symeza.com")

    End Sub

    Private Function Setting() As Boolean


        Dim ds As New DataSet

        Try


            '***************************
            'Load configuration settings
            '****************************
            If System.IO.File.Exists("Settings.xml") Then
                ds.ReadXml("Settings.xml")

                ' Takes LICENSEKEY from the first row of the first table; a file with no rows or
                ' no such column throws, which the handler turns into a message and a False
                ' result.
                License_Key = ds.Tables.Item(0).Rows(0).Item("LICENSEKEY")

                Return True
            Else
                MsgBox("Not able to locate settings.xml. The system will close automatically.", MsgBoxStyle.Critical, "AreaCodeWorld Message")
                Return False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "AreaCodeWorld Message")
            Return False
        Finally
            ' Runs on every path, including the early returns, so the DataSet is disposed whether
            ' loading succeeded or not.
            ds.Dispose()
        End Try

    End Function

End Class
