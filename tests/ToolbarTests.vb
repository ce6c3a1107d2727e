' The toolbar's Free License, About and Exit.
Public Class ToolbarTests

    ''' <summary>
    ''' The step runs on a timer tick while the dialog is open. Its OK handler stores the key, saves
    ''' it and closes the dialog.
    ''' </summary>
    <Fact>
    Public Sub FreeLicense_StoresTheKey_AndTheFormShowsIt()
        Using Service As New FakeService, Driver As New FormDriver("")
            Dim Form As frmAreaCodeWorld = Driver.Start()
            Driver.DialogSteps.Enqueue(Sub(Dialog)
                                           CType(Dialog, frmFreeLicense).txtLicenseKey.Text = "07FREEKEY001"
                                           CType(Dialog, frmFreeLicense).btnOK.PerformClick()
                                       End Sub)

            ' The assertions run after this returns, so they depend on the dialog having closed by
            ' then.
            Driver.ClickToolBar(Form.btnFreeLicense)

            Assert.Empty(Driver.Messages)
            Assert.Equal("07FREEKEY001", License_Key)
            Assert.Equal("07FREEKEY001", Driver.SavedKey())
            Assert.Equal("07FREEKEY001", Form.txtLicense.Text)
            ' A non-empty key makes Subscribe visible, just as it does at load.
            Assert.True(Form.btnSubscribe.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub FreeLicense_WithAnEmptyBox_AsksForTheKeyAndChangesNothing()
        Using Service As New FakeService, Driver As New FormDriver("")
            Dim Form As frmAreaCodeWorld = Driver.Start()
            ' Steps run one per tick. The driver handles the message box before any dialog step,
            ' so Cancel only runs after the refusal has been closed.
            Driver.DialogSteps.Enqueue(Sub(Dialog) CType(Dialog, frmFreeLicense).btnOK.PerformClick())
            Driver.DialogSteps.Enqueue(Sub(Dialog) CType(Dialog, frmFreeLicense).btnCancel.PerformClick())

            Driver.ClickToolBar(Form.btnFreeLicense)

            Assert.Equal({"AreaCodeWorld Message: Please enter license key."}, Driver.Messages)
            ' Both still hold the empty key from load, because OK stored nothing.
            Assert.Equal("", License_Key)
            Assert.Equal("", Driver.SavedKey())
        End Using
    End Sub

    <Fact>
    Public Sub About_ShowsNameAndVersion_AndOKClosesIt()
        Using Service As New FakeService, Driver As New FormDriver("")
            Dim Form As frmAreaCodeWorld = Driver.Start()
            Dim Shown As String = ""
            Driver.DialogSteps.Enqueue(Sub(Dialog)
                                           ' The labels are read inside the step, while the dialog
                                           ' is still open.
                                           Shown = CType(Dialog, frmAbout).lblTitle.Text & " " & CType(Dialog, frmAbout).lblVersion.Text
                                           CType(Dialog, frmAbout).btnOK.PerformClick()
                                       End Sub)

            Driver.ClickToolBar(Form.btnAbout)

            Assert.Empty(Driver.Messages)
            ' The About box shows the executing assembly's name and version. That assembly is the
            ' one holding frmAreaCodeWorld.
            Assert.Equal("AreaCodeWorldDesktop Version " & GetType(frmAreaCodeWorld).Assembly.GetName().Version.ToString(), Shown)
        End Using
    End Sub

    <Theory>
    <InlineData("No", True)>
    <InlineData("Yes", False)>
    Public Sub Exit_AsksFirst_AndClosesOnlyOnYes(ByVal Answer As String, ByVal StaysOpen As Boolean)
        Using Service As New FakeService, Driver As New FormDriver("")
            Dim Form As frmAreaCodeWorld = Driver.Start()
            ' The driver clicks the message-box button whose text, with & removed, equals Reply.
            Driver.Reply = Answer

            Driver.ClickToolBar(Form.btnExit)

            Assert.Equal({"Confirm: Do you want to Exit?"}, Driver.Messages)
            ' Only the Yes answer hides the form.
            Assert.Equal(StaysOpen, Form.Visible)
        End Using
    End Sub

End Class
