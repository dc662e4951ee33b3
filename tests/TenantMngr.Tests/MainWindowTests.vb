''' <summary>
''' Drives the main window and the helpers it starts with. UI tests run inside Ui, open the window
''' with StartMain, press ribbon and menu buttons with RaiseClick, and then check controls, child
''' forms and shared AppState values. Answers to message boxes are set up with AnswerDialog before
''' the step that shows them. The encryptor test needs no window and checks only that a TripleDES
''' round trip restores the text.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub LicenceCheckRefusesWhenNoKeyIsStored()
        Ui(Sub()
               ' On a fresh config the stored licence key reads as an empty string.
               Dim storedKey As String = AppState.Config.ReadValue(StringResolver.GetString(-780211757), False)
               Assert.Equal(String.Empty, storedKey)
               ' The OK answer is queued before ValidateActivation runs, so any message box it
               ' opens is answered. An empty key must give 0.
               AnswerDialog(DialogResult.OK)
               Assert.Equal(0, LicenseChecker.ValidateActivation(storedKey))
           End Sub)
    End Sub

    <Fact>
    Public Sub EncryptorRoundTripsAndRefusesForeignText()
        Dim secret As String = StringEncryptor.EncryptTripleDes("tenant 42")
        Assert.NotEqual("tenant 42", secret)
        Assert.Equal("tenant 42", StringEncryptor.DecryptTripleDes(secret))
        ' Text that was never encrypted makes decryption throw rather than return some other
        ' string.
        Assert.ThrowsAny(Of Exception)(Function() StringEncryptor.DecryptTripleDes("not encrypted"))
    End Sub

    <Fact>
    Public Sub RibbonTabsSwitchAndTaskBoxesShow()
        Ui(Sub()
               Dim main As Startup = StartMain()
               ' Checking the second tab shows its panel and hides the home panel.
               main.SecondaryRibbonTab.Checked = True
               Assert.True(main.SecondaryRibbonTab.Panel.Visible)
               Assert.False(main.HomeRibbonTab.Panel.Visible)
               Assert.True(main.FirstTaskBox.Visible)
           End Sub)
    End Sub

    <Fact>
    Public Sub RibbonButtonOpensItsForm()
        Ui(Sub()
               Dim main As Startup = StartMain()
               main.ButtonItem5.RaiseClick()
               Assert.NotNull(Child(Of ManageProperty)())
           End Sub)
    End Sub

    <Fact>
    Public Sub BalloonToggleFlipsSetting()
        Ui(Sub()
               Dim main As Startup = StartMain()
               Dim before As Boolean = main.OctonaryButton.Checked
               main.OctonaryButton.RaiseClick()
               Assert.Equal(Not before, main.OctonaryButton.Checked)
               ' The button's checked state and AppState.IsEnabled change together.
               Assert.Equal(main.OctonaryButton.Checked, AppState.IsEnabled)
           End Sub)
    End Sub

    <Fact>
    Public Sub FileListShowsTheDocsFolder()
        Ui(Sub()
               Dim docs As String = IO.Path.Combine(Application.StartupPath, "Docs")
               IO.Directory.CreateDirectory(docs)
               ' Both files are empty; only the extension matters. The .mdb file is listed by its
               ' name without extension, and the .txt file is not listed.
               IO.File.WriteAllText(IO.Path.Combine(docs, "Lease form.mdb"), "")
               IO.File.WriteAllText(IO.Path.Combine(docs, "notes.txt"), "")
               Dim main As Startup = StartMain()
               Raise(main, "LoadFileList")
               Assert.Contains("Lease form", main.GetFormFileBox().Items.Cast(Of String)())
               Assert.DoesNotContain("notes", main.GetFormFileBox().Items.Cast(Of String)())
           End Sub)
    End Sub

End Class
