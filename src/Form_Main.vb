''' <summary>
''' Main window: on load its title becomes the shared program name, and the About button opens the
''' about dialog modally.
''' </summary>
Public Class Form_Main
    Private Sub Form_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Module_Camouflage.PRG_Name
    End Sub

    Private Sub Button_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_About.Click
        Form_About.ShowDialog()
    End Sub
End Class
