' btnProcess_Click's checks and Process(), answered by the tests' own fake service.
Public Class LookupTests

    ''' <summary>
    ''' The key has twelve characters and starts with 07, a shape the license checks accept, unlike
    ''' the keys in the BadInput cases.
    ''' </summary>
    Const Key As String = "07LOOKUPKEY1"

    ' Each result box and the field of AREACODEWORLD that fills it.
    ReadOnly Fields As New Dictionary(Of String, String) From {
        {"txtNPA", "NPA"}, {"txtNXX", "NXX"}, {"txtCity", "CITY"}, {"txtState", "STATE"}, {"txtLATA", "LATA"},
        {"txtCountry", "COUNTRY"}, {"txtCounty", "COUNTY"}, {"txtOverlay", "OVERLAY"}, {"txtOCN", "OCN"},
        {"txtCompany", "COMPANY"}, {"txtMessage", "MESSAGE"}, {"txtCreditsAvailable", "CREDITSAVAILABLE"},
        {"txtTimeZone", "TIME_ZONE"}, {"txtLongitude", "LONGITUDE"}, {"txtLatitude", "LATITUDE"},
        {"txtZIPPostal", "ZIPCODE_POSTALCODE"}, {"txtCountryPopulation", "COUNTRY_POPULATION"},
        {"txtFIPSCountyCode", "FIPS_COUNTY_CODE"}, {"txtMSACountyCode", "MSA_COUNTY_CODE"},
        {"txtPMSACountyCode", "PMSA_COUNTY_CODE"}, {"txtCBSACountyCode", "CBSA_COUNTY_CODE"},
        {"txtObservesDST", "OBSERVES_DST"}, {"txtZIPCodeCount", "ZIPCODE_COUNT"},
        {"txtZIPCodeFrequency", "ZIPCODE_FREQUENCY"}, {"txtNewNPA", "NEW_NPA"},
        {"txtNXXIntroVersion", "NXX_INTRO_VERSION"}, {"txtNXXUseType", "NXX_USE_TYPE"},
        {"txtRateCenter", "RATE_CENTER"}, {"txtSwitchCLLI", "SWITCH_CLLI"}, {"txtRCVertical", "RC_VERTICAL"},
        {"txtRCHorizontal", "RC_HORIZONTAL"}}

    ''' <summary>
    ''' PerformClick runs the handler synchronously. While a message box is open, its modal loop
    ''' still lets the driver's timer tick, so every message is recorded before Lookup returns.
    ''' </summary>
    Private Shared Sub Lookup(ByVal Form As frmAreaCodeWorld, ByVal LicenseKey As String, ByVal NPA As String, ByVal NXX As String)
        Form.txtLicense.Text = LicenseKey
        Form.txtLookupNPA.Text = NPA
        Form.txtLookupNXX.Text = NXX
        Form.btnProcess.PerformClick()
    End Sub

    <Fact>
    Public Sub Answer_FillsEachBoxFromItsField_AndItsMessageComesAlone()
        ' The saved key is empty. Lookup types the key into the box itself.
        Using Service As New FakeService, Driver As New FormDriver("")
            For Each Field As String In Fields.Values
                ' Each field is answered with its own name in lowercase, so a box fed from the
                ' wrong field shows up. For example, txtCity must read "city".
                Service.Answer(Field) = Field.ToLower()
            Next
            ' Five credits would on their own bring the below-10 warning (see
            ' Credits_BringTheirMessage). Since only "Refused." is recorded, a non-empty MESSAGE
            ' is shown instead of the credit warnings.
            Service.Answer("CREDITSAVAILABLE") = "5"
            Service.Answer("MESSAGE") = "Refused."
            Dim Form As frmAreaCodeWorld = Driver.Start()

            Lookup(Form, Key, "201", "200")

            ' This keeps the mapping table covering all 31 fields of AREACODEWORLD.
            Assert.Equal(31, Fields.Count)
            For Each Box As KeyValuePair(Of String, String) In Fields
                ' Find with True also searches inside group boxes. The (0) throws if a box has
                ' been renamed.
                Assert.Equal(Service.Answer(Box.Value), Form.Controls.Find(Box.Key, True)(0).Text)
            Next
            Assert.Equal({"AreaCodeWorld Message: Refused."}, Driver.Messages)
        End Using
    End Sub

    ''' <summary>
    ''' "5" is below the threshold of 10 and "0" is no credit at all. "many" cannot be read as a
    ''' number and ends in the form's "Process-" error, whose remaining text is not pinned, so
    ''' StartsWith is used.
    ''' </summary>
    <Theory>
    <InlineData("5", "AreaCodeWorld Message: You have less than 10 credits available")>
    <InlineData("0", "AreaCodeWorld Message: You have no credit to perform query.")>
    <InlineData("many", "AreaCodeWorld Message: Process-")>
    Public Sub Credits_BringTheirMessage(ByVal Credits As String, ByVal Message As String)
        ' No MESSAGE is answered, so the credit message is the only one.
        Using Service As New FakeService, Driver As New FormDriver("")
            Service.Answer("CREDITSAVAILABLE") = Credits
            Dim Form As frmAreaCodeWorld = Driver.Start()

            Lookup(Form, Key, "201", "200")

            Assert.Equal(1, Driver.Messages.Count)
            Assert.StartsWith(Message, Driver.Messages(0))
        End Using
    End Sub

    ''' <summary>
    ''' Each case is refused before the service is called. A blank NPA counts as empty.
    ''' "99LOOKUPKEY1" has the right length but the wrong start, and its message has no full stop.
    ''' </summary>
    <Theory>
    <InlineData("", "201", "200", "Please enter license key.")>
    <InlineData("07SHORT", "201", "200", "Invalid license key.")>
    <InlineData("99LOOKUPKEY1", "201", "200", "Invalid license key")>
    <InlineData(Key, " ", "200", "NPA cannot be empty.")>
    <InlineData(Key, "201", "", "NXX cannot be empty.")>
    Public Sub BadInput_IsRefused_WithoutCallingTheService(ByVal LicenseKey As String, ByVal NPA As String, ByVal NXX As String, ByVal Message As String)
        ' The fake service runs so that a call, had one been made, would show in Calls.
        Using Service As New FakeService, Driver As New FormDriver("")
            Dim Form As frmAreaCodeWorld = Driver.Start()

            Lookup(Form, LicenseKey, NPA, NXX)

            Assert.Equal({"AreaCodeWorld Message: " & Message}, Driver.Messages)
            Assert.Equal(0, Service.Calls)
        End Using
    End Sub

    <Fact>
    Public Sub Key_IsSaved_EvenWhenTheServiceCannotBeReached()
        Using Driver As New FormDriver("")
            Dim Form As frmAreaCodeWorld = Driver.Start()
            ' This drops the warning from load about the missing connection.
            Driver.Messages.Clear()

            Lookup(Form, Key, "201", "200")

            ' The key is written to Settings.xml before the call fails, as SavedKey reads it back
            ' from the file.
            Assert.StartsWith("AreaCodeWorld Message: Process-", Assert.Single(Driver.Messages))
            Assert.Equal(Key, Driver.SavedKey())
        End Using
    End Sub

End Class
