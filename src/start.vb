''' <summary>
''' First-start dialog. Form1_Load of StadiumServer shows it while Source/Pfad/Kitserver_Pfad.ini
''' is missing beside the exe. OK saves the folder typed in as key "1" of section [Pfad] there,
''' which ButtonChangeStadium_Click reads back with Lesen. Closing it without OK writes nothing.
''' </summary>
Public Class start

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        My.Computer.FileSystem.CreateDirectory(Application.StartupPath & "/Source/Pfad")
        StadiumServer.Schreiben("Pfad", "1", TextBoxPfad.Text, Application.StartupPath & "/Source/Pfad/Kitserver_Pfad.ini")
        Me.Close()
    End Sub
End Class
