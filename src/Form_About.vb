Public Class Form_About
    Private Sub Form_About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Module_Camouflage.PRG_Name
        Me.TopMost = True
        Me.ShowInTaskbar = False
        Label_Title.Text = Module_Camouflage.PRG_Name & " v" & Module_Camouflage.PRG_Version
        ' Shows the same URL that clicking this label opens.
        Label_C.Text = Module_MyFunctions.PRG_Copyright & " - " & Module_Internet.WEB_Site_URL
    End Sub

    Private Sub Label_C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_C.Click
        Try
            ' Any failure to open the browser is swallowed, so the click silently does nothing.
            Call Process.Start(Module_Internet.WEB_Site_URL)
        Catch ex As Exception
        End Try
    End Sub
End Class
