Imports Xunit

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
                                   main.Close()
                               End Sub
        app.Run(New String() {})
        Assert.Same(main, shownMain)
        Assert.Equal(Module_Camouflage.PRG_Name, title)
    End Sub
End Class
