Public Class Form_Main
    Private Sub Form_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Module_Camouflage.PRG_Name
    End Sub
End Class
