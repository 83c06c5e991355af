''' <summary>
''' xUnit tests drive the real forms: one runs the application, one clicks the About button, and one
''' raises a click on Label_C. Handlers on Shown read titles and texts, then close or dismiss the
''' form so the blocking Run or ShowDialog call returns before asserting.
''' </summary>
Public Class Test_Jobs
    <Fact>
    Public Sub Start_RunsForm_MainTitledPRG_NameUntilItCloses()
        Dim app As New My.MyApplication
        Dim main As Form_Main = My.MyProject.Forms.Form_Main
        Dim shownMain As Object = Nothing
        Dim title As String = Nothing
        AddHandler main.Shown, Sub()
                                   shownMain = app.ApplicationContext.MainForm
                                   title = main.Text
                                   ' Closing the main form ends the message loop so app.Run
                                   ' returns.
                                   main.Close()
                               End Sub
        app.Run(New String() {})
        Assert.Same(main, shownMain)
        Assert.Equal(Module_Camouflage.PRG_Name, title)
    End Sub

    <Fact>
    Public Sub About_ButtonShowsNameVersionCopyrightAndSite()
        Dim main As New Form_Main
        Dim about As Form_About = My.MyProject.Forms.Form_About
        Dim texts As String() = Nothing
        AddHandler about.Shown, Sub()
                                    texts = {about.Text, about.Label_Title.Text, about.Label_C.Text}
                                    ' Setting DialogResult closes the modal dialog, so ShowDialog
                                    ' inside PerformClick returns.
                                    about.DialogResult = System.Windows.Forms.DialogResult.OK
                                End Sub
        main.Show()
        main.Button_About.PerformClick()
        main.Close()
        Assert.Equal({Module_Camouflage.PRG_Name, Module_Camouflage.PRG_Name & " v" & Module_Camouflage.PRG_Version,
                      Module_MyFunctions.PRG_Copyright & " - " & Module_Internet.WEB_Site_URL}, texts)
    End Sub

    <Fact>
    Public Sub SiteLink_ClickWithoutBrowserRaisesNothing()
        Using about As New Form_About
            ' OnClick is protected, so reflection fetches it to raise Click on the label directly.
            Dim onClick = GetType(System.Windows.Forms.Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Assert.Null(Record.Exception(Sub() onClick.Invoke(about.Label_C, {EventArgs.Empty})))
        End Using
    End Sub
End Class
