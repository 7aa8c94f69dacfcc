''' <summary>
''' Copies the statistics of the finished run from the shared globals into labels when the form
''' loads, and its button returns to the main menu.
''' </summary>
Public Class finished_dialog
    Private Sub finished_dialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Auto1 deja en global_var las estadisticas del proceso terminado
        Label10.Text = tipo_proceso
        Label11.Text = tipo_organizar
        Label12.Text = cant_archivostotal
        Label13.Text = cant_archivostamaño
        Label14.Text = cant_archivostransferidos
        Label15.Text = cant_tamañorestante
        Label16.Text = cant_capacidadrestante
        Label17.Text = est_tiempo
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click   'Volver al menu
        MainMenu.Show()
        Me.Close()
    End Sub
End Class
