' The form's Load, CheckPanel and Clear.
Public Class LoadTests

    ''' <summary>
    ''' The key has twelve characters and starts with 07, the same shape as the key the lookup
    ''' accepts in LookupTests.
    ''' </summary>
    Const Key As String = "07LOADKEY123"

    ''' <summary>
    ''' With an empty saved key, Settings.xml still exists but its LICENSEKEY is empty, and the
    ''' Subscribe button stays hidden.
    ''' </summary>
    <Theory>
    <InlineData(Key, True)>
    <InlineData("", False)>
    Public Sub Load_ShowsTheSavedKey_AndSubscribeOnlyWithAKey(ByVal SavedKey As String, ByVal SubscribeShown As Boolean)
        ' The fake service must be up so that the connection check at load passes. Without it, the
        ' warning would break Assert.Empty.
        Using Service As New FakeService, Driver As New FormDriver(SavedKey)
            Dim Form As frmAreaCodeWorld = Driver.Start()

            Assert.Empty(Driver.Messages)
            Assert.Equal(SavedKey, Form.txtLicense.Text)
            Assert.Equal(SubscribeShown, Form.btnSubscribe.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Load_WithoutSettingsFile_SaysSoAndCloses()
        ' Nothing leaves Settings.xml out, so the form reports this and closes itself, and Visible
        ' ends False.
        Using Service As New FakeService, Driver As New FormDriver(Nothing)
            Dim Form As frmAreaCodeWorld = Driver.Start()

            Assert.Equal({"AreaCodeWorld Message: Not able to locate settings.xml. The system will close automatically."}, Driver.Messages)
            Assert.False(Form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Load_WithServiceUnreachable_WarnsFirstAndGoesOn()
        ' No fake service runs here, so the connection check fails. The form warns under a
        ' different title and then still loads the key.
        Using Driver As New FormDriver(Key)
            Dim Form As frmAreaCodeWorld = Driver.Start()

            Assert.Equal({"SymeZa Message: Your internet connection is not available. Please connect before perform search."}, Driver.Messages)
            Assert.True(Form.Visible)
            Assert.Equal(Key, Form.txtLicense.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Clear_EmptiesEveryBox_AndActivationPutsTheKeyBack()
        Using Service As New FakeService, Driver As New FormDriver(Key)
            Dim Form As frmAreaCodeWorld = Driver.Start()
            ' Only text boxes placed directly in group boxes are collected. The count of 34 below
            ' ties this test to the form's layout.
            Dim Boxes As List(Of TextBox) = Form.Controls.OfType(Of GroupBox)().SelectMany(Function(g) g.Controls.OfType(Of TextBox)()).ToList()
            Boxes.ForEach(Sub(Box) Box.Text = "x")

            Form.btnClear.PerformClick()

            Assert.Equal(34, Boxes.Count)
            Assert.All(Boxes, Sub(Box) Assert.Equal("", Box.Text))
            ' Clear empties the boxes but leaves License_Key alone. The Activated handler then
            ' copies that key back into txtLicense.
            Assert.Equal(Key, License_Key)
            Driver.Raise("frmAreaCodeWorld_Activated", EventArgs.Empty)
            Assert.Equal(Key, Form.txtLicense.Text)
        End Using
    End Sub

End Class
