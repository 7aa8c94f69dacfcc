''' <summary>
''' Main menu form: on load it resets the shared values in global_var so each session starts empty,
''' shows the assembly version and runs a silent update check. The leaving flag separates navigation
''' from a user close. Closing asks for confirmation only while the flag is False, ending the whole
''' process on Yes and cancelling the close on No. Button1 sets the flag, opens AñadirFotos and
''' closes this form. Button2 sets it and opens Explorer. Button3 only shows a notice.
''' </summary>
Public Class MainMenu
    Dim leaving As Boolean
    Private Sub MainMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Limpiar memoria RAM de variables
        'Lista de variables agregadas a globoal_var
        tipo_proceso = Nothing
        tipo_organizar = Nothing
        arg_prefijo = Nothing
        arg_año_alt = Nothing
        arg_raiz_solonumeros = Nothing
        ruta_entrada = Nothing
        ruta_salida = Nothing
        cant_archivostotal = Nothing
        cant_archivostamaño = Nothing
        cant_capacidadrestante = Nothing
        cant_archivostransferidos = Nothing
        ' cant_tamañorestante starts as "0" in global_var, but after this reset it holds Nothing.
        cant_tamañorestante = Nothing
        est_tiempo = Nothing
        'Fin de limpiar RAM

        Me.Label4.Text = "Versión: " & My.Application.Info.Version.ToString
        comprobarUpdate()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        leaving = True
        AñadirFotos.Show()
        Me.Close()
    End Sub

    Private Sub MainMenu_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If Not leaving Then
            Dim respuesta As MsgBoxResult = MsgBox("¿Estas seguro que quieres salir?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Salir")
            If respuesta = MsgBoxResult.Yes Then
                End
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        MsgBox("Lo sentimos :( , esta opción todavia no se puede utilizar. " & vbCrLf & vbCrLf & "Comprueba en futuras actualizaciones del producto.", MsgBoxStyle.Information, "Función en desarrollo")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' This form stays open, so leaving stays True and a later close of this form skips the
        ' confirmation prompt.
        leaving = True
        System.Diagnostics.Process.Start("explorer.exe")
    End Sub
End Class
