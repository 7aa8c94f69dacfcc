''' <summary>
''' Collects the source and destination folders and the processing options, stores them in shared
''' global variables, then opens Auto1 and closes itself. Both browse buttons use the same folder
''' dialog and only fill their text box. The start button checks that both folders are set before it
''' writes anything, so a refused start leaves the globals unchanged.
''' </summary>
Public Class AñadirFotos

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click   'Examinar origen
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            TextBox1.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click   'Examinar destino
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            TextBox2.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click   'Comenzar
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("Selecciona la carpeta de origen y la carpeta de destino antes de comenzar.", MsgBoxStyle.Exclamation, "Faltan carpetas")
            Exit Sub
        End If
        'Pasamos la configuración a global_var, Auto1 la lee al cargar
        ruta_entrada = TextBox1.Text
        ruta_salida = TextBox2.Text
        If RadioButton1.Checked Then
            tipo_proceso = "c"
        Else
            tipo_proceso = "m"
        End If
        If RadioButton3.Checked Then
            tipo_organizar = "d"
        ElseIf RadioButton4.Checked Then
            tipo_organizar = "m"
        ElseIf RadioButton5.Checked Then
            tipo_organizar = "y"
        Else
            ' Any choice other than RadioButton3 to RadioButton5 falls through to "r", so the last
            ' option needs no check of its own.
            tipo_organizar = "r"
        End If
        arg_prefijo = TextBox3.Text
        arg_año_alt = CheckBox1.Checked
        arg_raiz_solonumeros = CheckBox2.Checked

        Auto1.Show()
        Me.Close()
    End Sub
End Class
