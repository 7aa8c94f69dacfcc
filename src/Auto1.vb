Imports System.IO

Public Class Auto1
    Dim enable_work As Boolean = True
    Dim estado_pausa As Integer = 0
    Dim tiempo_s As Long = 0
    Dim tiempo_m As Long = 0
    Dim tiempo_h As Long = 0
    Dim sec As String = 0
    Dim min As String = 0
    Dim hrs As String = 0
    Dim cantidad_pura_total As Long = 0
    Dim cantidad_pura As Long = 0
    Dim cant_archivosrestantes As Long = 0
    ' The source files as listed at load: the mover works through them, and so does the revert,
    ' even once they were moved.
    Dim archivos() As FileInfo


    Private Sub Auto1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The DoWork handlers hand their writes to labels and the progress bar to this form's
        ' thread with Invoke: written from the worker thread, they corrupt the window's painting
        ' under Mono and stop or crash the run. The cross-thread check stays off.
        Control.CheckForIllegalCrossThreadCalls = False
        Dim directoryData As New DirectoryInfo(ruta_entrada)  'Comprobamos el numero de archivo y la cantidad de datos

        archivos = directoryData.GetFiles
        If arg_prefijo = Nothing Then arg_prefijo = ""
        ' VB treats an empty string as equal to Nothing, so this is False for "" and the separator
        ' is added only to a real prefix, e.g. "Viaje" becomes "Viaje - ".
        If Not arg_prefijo = Nothing Then
            arg_prefijo = arg_prefijo + " - "
        End If

        For Each archi As FileInfo In archivos
            Label12.Text += 1   'Asignamos el numero en la siguiente posición de Archivos
            Label13.Text += 1   'Asignamos el numero en la siguiente posición de Archivos
        Next

        ' This is also taken while Label12 still holds only the file count, before the size suffix
        ' is added.
        cant_archivostotal = Label12.Text   'En esta zara anexamos (Finalizando el escaneo) para ver la diferencia

        For Each archi In archivos
            cantidad_pura_total += archi.Length
        Next

        ' Example: 3,221,225,472 bytes gives 3072 MB, which is over 1024, so the text becomes "3
        ' GB".
        cant_archivostamaño = Math.Round(cantidad_pura_total / 1024 / 1024, 2)
        cantidad_pura = cantidad_pura_total

        ' From here on cant_archivostamaño holds text with a unit, not a number.
        If cant_archivostamaño > 1024 Then
            'ToString() entrega el eltre del num en una string 
            cant_archivostamaño = Math.Round(cant_archivostamaño / 1024, 2).ToString + " GB"
        Else
            cant_archivostamaño = cant_archivostamaño + " MB"
        End If
        'Establecer numero maximo de archivos para la barra de progreso
        cant_archivosrestantes = Label12.Text
        ProgressBar1.Maximum = cant_archivosrestantes
        Label12.Text = Label12.Text + " (" + cant_archivostamaño + ")"

        Label13.Text = Label12.Text
        cant_tamañorestante = cant_archivostamaño


        PictureBox1.Image = My.Resources.load



        ' The one-second delay lets the form show before the copy starts.
        Timer1.Enabled = True


    End Sub
    ''' <summary>
    ''' Maps 1 to 12 to upper-case Spanish month names used as folder names; any other value returns
    ''' a marker string.
    ''' </summary>
    Shared Function Meses(ByVal mes As Integer) As String
        If mes = 1 Then
            Return "ENERO"
        ElseIf mes = 2 Then
            Return "FEBRERO"
        ElseIf mes = 3 Then
            Return "MARZO"
        ElseIf mes = 4 Then
            Return "ABRIL"
        ElseIf mes = 5 Then
            Return "MAYO"
        ElseIf mes = 6 Then
            Return "JUNIO"
        ElseIf mes = 7 Then
            Return "JULIO"
        ElseIf mes = 8 Then
            Return "AGOSTO"
        ElseIf mes = 9 Then
            Return "SEPTIEMBRE"
        ElseIf mes = 10 Then
            Return "OCTUBRE"
        ElseIf mes = 11 Then
            Return "NOVIEMBRE"
        ElseIf mes = 12 Then
            Return "DICIEMBRE"
        Else
            Return "error_unknown_month_id"
        End If
    End Function


#Region "Timers"


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The timer is turned off first so it starts the worker once; RunWorkerAsync on a busy
        ' worker throws.
        Timer1.Enabled = False
        'After 1000 ms, the subproceso_mover code will be launched
        PictureBox1.Image = My.Resources.auto_check
        PictureBox2.Image = My.Resources.load
        subproceso_mover.RunWorkerAsync()
    End Sub


#End Region


#Region "SubproMover"
    Private Sub Subproceso_mover_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles subproceso_mover.DoWork
        'Inside this code, we only need to copy the listed files with the different methods of asignation
        'Kind of asignations can vary from location to location, but for any separation I will use "/" code, wich is cross-platform
        For Each archi As FileInfo In archivos
            ' Pause works only between files: the worker polls enable_work every 250 ms before
            ' starting the next file, so a copy already running always finishes first.
            While enable_work = False
                System.Threading.Thread.Sleep(250) 'al dejar esto con milisegundo pequeño, en 3min movio 6,32 GB
            End While

            Dim proc As String = "Copiando " + archi.Name + " ..."

            ' Long names are shown shortened: the first 16 characters, "~", then the extension,
            ' e.g. "IMG_20190812_153045.jpg" shows as "IMG_20190812_153~.jpg".
            If archi.Name.Length > 17 Then
                proc = "Copiando " + archi.Name.Substring(0, 16) + "~" + archi.Extension + " ..."
            End If

            Me.Invoke(Sub() Label5.Text = proc)
            ' Codes are "d", "m", "y" and "r"; any other value copies nothing but still subtracts
            ' the file size below.
            If tipo_organizar = "d" Then   'Ordenar por dias
                'Creamos una cadena de texto con la nueva ruta a crear
                Dim archivo_copy As String = ruta_salida + "\" + arg_prefijo + archi.LastWriteTime.Day.ToString + " " + Meses(archi.LastWriteTime.Month)
                'Creamos el directorio en caso de que no exista
                Directory.CreateDirectory(archivo_copy)
                'Solo copiamos el archivo
                If tipo_proceso = "c" Then
                    ' A file already present at the target makes CopyFile and MoveFile throw; the
                    ' exception ends DoWork and the run goes straight to RunWorkerCompleted, which
                    ' shows it as unfinished.
                    My.Computer.FileSystem.CopyFile(archi.FullName _
  , archivo_copy + "/" + archi.Name)

                Else
                    My.Computer.FileSystem.MoveFile(archi.FullName _
  , archivo_copy + "/" + archi.Name)

                End If

                Me.Invoke(Sub() ProgressBar1.Value += 1)

                cant_archivosrestantes -= 1

                cant_archivostransferidos += 1
            ElseIf tipo_organizar = "m" Then   'Ordenar por meses
                'Creamos una cadena de texto con la nueva ruta a crear
                Dim archivo_copy As String = ruta_salida + "\" + arg_prefijo + Meses(archi.LastWriteTime.Month) + " " + archi.LastWriteTime.Year.ToString
                'Creamos el directorio en caso de que no exista
                Directory.CreateDirectory(archivo_copy)
                'Solo copiamos el archivo
                If tipo_proceso = "c" Then
                    My.Computer.FileSystem.CopyFile(archi.FullName _
  , archivo_copy + "/" + archi.Name)

                Else
                    My.Computer.FileSystem.MoveFile(archi.FullName _
  , archivo_copy + "/" + archi.Name)
                End If

                Me.Invoke(Sub() ProgressBar1.Value += 1)

                cant_archivosrestantes -= 1

                cant_archivostransferidos += 1
            ElseIf tipo_organizar = "y" Then   'Ordenar todo metido dentro de la ruta:  (ruta\FOTOGRAFIAS año\archivos)

                Dim archivo_copy As String

                If arg_prefijo = "" Then
                    ' Without a prefix the year folder is "FOTOGRAFIAS 2019"; with one it is
                    ' "Viaje - 2019".
                    archivo_copy = ruta_salida + "\" + "FOTOGRAFIAS " + archi.LastWriteTime.Year.ToString
                Else
                    archivo_copy = ruta_salida + "\" + arg_prefijo + archi.LastWriteTime.Year.ToString
                End If

                'Esto se ah inchado, osea que me invento una cadena TEXTO :(
                If arg_año_alt = True Then
                    ' With arg_año_alt set, this replaces the name chosen above whatever the
                    ' prefix, e.g. "2019+++DURANTE+++2019".
                    archivo_copy = ruta_salida + "\" + archi.LastWriteTime.Year.ToString + "+++DURANTE+++" + archi.LastWriteTime.Year.ToString
                End If


                Directory.CreateDirectory(archivo_copy)
                If tipo_proceso = "c" Then
                    My.Computer.FileSystem.CopyFile(archi.FullName _
  , archivo_copy + "/" + archi.Name)

                Else
                    My.Computer.FileSystem.MoveFile(archi.FullName _
  , archivo_copy + "/" + archi.Name)

                End If

                Me.Invoke(Sub() ProgressBar1.Value += 1)

                cant_archivosrestantes -= 1

                cant_archivostransferidos += 1
            ElseIf tipo_organizar = "r" Then
                'La creación se deberia de hacer siempre en 3 pasos
                Dim archivo_copy As String

                If arg_prefijo = "" Then
                    archivo_copy = ruta_salida + "\" + "FOTOGRAFIAS " + archi.LastWriteTime.Year.ToString + "\" + Meses(archi.LastWriteTime.Month) + " " + archi.LastWriteTime.Year.ToString + "\" + archi.LastWriteTime.Day.ToString + " " + Meses(archi.LastWriteTime.Month)
                Else
                    archivo_copy = ruta_salida + "\" + arg_prefijo + archi.LastWriteTime.Year.ToString + "\" + arg_prefijo + Meses(archi.LastWriteTime.Month) + " " + archi.LastWriteTime.Year.ToString + "\" + arg_prefijo + archi.LastWriteTime.Day.ToString + " " + Meses(archi.LastWriteTime.Month)
                End If
                'Esto se ah inchado, osea que me invento una cadena TEXTO :(
                If arg_raiz_solonumeros = True Then
                    archivo_copy = ruta_salida + "\" + archi.LastWriteTime.Year.ToString + "\" + Meses(archi.LastWriteTime.Month) + "\" + archi.LastWriteTime.Day.ToString
                End If
                ' CreateDirectory makes every missing level of the path and does nothing for
                ' levels that already exist.
                Directory.CreateDirectory(archivo_copy)
                '3 pasos para lograr la carpeta dias
                '4 para meses
                '7 pasos para llegar a carpeta dias*
                'Solo copiamos el archivo
                If tipo_proceso = "c" Then
                    My.Computer.FileSystem.CopyFile(archi.FullName _
  , archivo_copy + "/" + archi.Name)

                Else
                    My.Computer.FileSystem.MoveFile(archi.FullName _
  , archivo_copy + "/" + archi.Name)
                End If

                Me.Invoke(Sub() ProgressBar1.Value += 1)

                cant_archivosrestantes -= 1

                cant_archivostransferidos += 1
            End If
            'directorio = dataset 1000 megas
            'asignacion = perfil de organización
            cantidad_pura -= archi.Length

            ' Bytes left in MB to two places, e.g. 1,610,612,736 bytes gives 1536, which is over
            ' 1024 and becomes "1.5 GB".
            Dim conversion As Double = Math.Round(cantidad_pura / 1024 / 1024, 2)
            cant_tamañorestante = conversion.ToString
            If cant_tamañorestante > 1024 Then
                conversion = Math.Round(cant_tamañorestante / 1024, 2)
                cant_tamañorestante = conversion.ToString + " GB"
            Else
                cant_tamañorestante = cant_tamañorestante + " MB"
            End If
            Me.Invoke(Sub() Label13.Text = cant_archivosrestantes.ToString + " (" + cant_tamañorestante + ")")
        Next
    End Sub
    ''' <summary>
    ''' Buttons are disabled so pause or cancel cannot act after the work ends; tiempo_final opens
    ''' the summary a second later. A file that could not be copied or moved ends the run as
    ''' unfinished, with the size of the files done.
    ''' </summary>
    Private Sub Subproceso_mover_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles subproceso_mover.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            tipo_proceso = "can"
            TamañoTransferido()
        End If
        Label5.Text = "Finalizando..."
        Button1.Enabled = False
        Button2.Enabled = False
        PictureBox2.Image = My.Resources.auto_check
        PictureBox3.Image = My.Resources.load
        tiempo_final.Enabled = True
    End Sub



#End Region
#Region "SubProRevertir"
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click   'Pausar
        ' estado_pausa is 0 while running and 1 while paused; each click flips it.
        If estado_pausa = 0 Then
            'Pausar el proceso
            ChangeProgBarColor(ProgressBar1, ProgressBarColor.Yellow)
            enable_work = False
            Label5.Text = "Pausado"
            Button1.Text = "Seguir"
            Button1.Image = My.Resources._continue
            ' Cancel stays disabled while paused and is enabled again on resume.
            Button2.Enabled = False
            estado_pausa += 1
            tiempo.Enabled = False
        Else
            'for button1, prevent exeption
            estado_pausa = 1
            ChangeProgBarColor(ProgressBar1, ProgressBarColor.Green)
            enable_work = True
            Label5.Text = "Procesando..."
            Button1.Text = "Pausar"
            Button1.Image = My.Resources.wmploc_0155
            Button2.Enabled = True
            tiempo.Enabled = True
            estado_pausa = 0
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click   'Cancelar
        ' enable_work goes False before the dialog opens, so the mover parks in its wait loop;
        ' after revert or cancel it is never set True again, so that worker stays parked.
        enable_work = False
        Label5.Text = "Pausado"
        ChangeProgBarColor(ProgressBar1, ProgressBarColor.Yellow)
        stop_dialog.ShowDialog()
        tiempo.Enabled = False
        ' OK means revert, Ignore means cancel and keep what was done, and any other result
        ' resumes the run.
        If stop_dialog.DialogResult = Windows.Forms.DialogResult.OK Then   'Accion revertir proceso
            ' The bar is set full and then lowered by one for each file reverted.
            ProgressBar1.Value = ProgressBar1.Maximum
            'mejor que hacer un proceso "readback" a modo de logbook. Lo consideraré.
            Label5.Text = "Revirtiendo cambios..."
            ChangeProgBarColor(ProgressBar1, ProgressBarColor.Red)
            PictureBox2.Image = My.Resources.load_red
            PictureBox3.Image = Nothing
            Button1.Enabled = False
            Button2.Enabled = False
            Label13.Text = Label12.Text
            cantidad_pura = cantidad_pura_total
            cant_archivosrestantes = cant_archivostotal
            tiempo.Enabled = True
            PictureBox2.Image = My.Resources.load_red
            PictureBox3.Image = Nothing
            subproceso_revertir.RunWorkerAsync()
        ElseIf stop_dialog.DialogResult = Windows.Forms.DialogResult.Ignore Then   'Accion cancelar proceso
            Label5.Text = "Cancelando proceso..."
            ' "can" makes the summary show "Proceso sin terminar".
            tipo_proceso = "can"
            ChangeProgBarColor(ProgressBar1, ProgressBarColor.Red)
            PictureBox2.Image = My.Resources.load_red
            PictureBox3.Image = Nothing
            Button1.Enabled = False
            Button2.Enabled = False
            ' Late-bound string arithmetic: e.g. 120 total and 45 remaining gives 75 transferred.
            cant_archivostransferidos = cant_archivostotal - cant_archivosrestantes
            TamañoTransferido()
            ProgressBar1.Value = 0

            tiempo.Enabled = False
            PictureBox2.Image = My.Resources.auto_check
            PictureBox3.Image = My.Resources.load
            Button1.Enabled = False
            Button2.Enabled = False
            PictureBox2.Image = My.Resources.auto_check
            PictureBox3.Image = My.Resources.load
            tiempo_final.Enabled = True
        Else
            ChangeProgBarColor(ProgressBar1, ProgressBarColor.Green)
            enable_work = True
            Label5.Text = "Procesando..."
            tiempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Sets cant_tamañorestante to the size already handled, total minus remaining, e.g. 500 MB
    ''' total and 200 MB left gives 300.
    ''' </summary>
    Private Sub TamañoTransferido()
        cant_tamañorestante = Math.Round(((cantidad_pura_total - cantidad_pura) / 1024 / 1024), 2).ToString
        If cant_tamañorestante > 1024 Then
            cant_tamañorestante = Math.Round(cant_tamañorestante / 1024, 2).ToString + " GB"
        Else
            cant_tamañorestante = cant_tamañorestante + " MB"
        End If
    End Sub

    ''' <summary>
    ''' Undoes one file of the run: a moved file goes back to the source, a copy is deleted.
    ''' </summary>
    Private Sub RevertirArchivo(carpeta As String, archi As FileInfo, mover As Boolean)
        If mover Then
            My.Computer.FileSystem.MoveFile(carpeta + "/" + archi.Name, archi.FullName)
        Else
            My.Computer.FileSystem.DeleteFile(carpeta + "/" + archi.Name)
        End If
    End Sub

    Private Sub Subproceso_revertir_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles subproceso_revertir.DoWork
        ' Read before the loop sets tipo_proceso to "rev".
        Dim revertir_mover As Boolean = tipo_proceso = "m"
        For Each archi As FileInfo In archivos
            ' Set inside the loop, so with an empty source folder tipo_proceso keeps its earlier
            ' code and the summary does not show a revert.
            tipo_proceso = "rev"

            If tipo_organizar = "d" Then   'Ordenar por dias
                Dim archivo_copy As String = ruta_salida + "\" + arg_prefijo + archi.LastWriteTime.Day.ToString + " " + Meses(archi.LastWriteTime.Month)
                ' Any failure on this file is caught and the file is still counted as done.
                Try
                    If My.Computer.FileSystem.DirectoryExists(archivo_copy + "/") Then
                        If My.Computer.FileSystem.FileExists(archivo_copy + "/" + archi.Name) Then
                            RevertirArchivo(archivo_copy, archi, revertir_mover)
                        End If
                    End If
                    'Y si está vacio el archivo??.
                    If My.Computer.FileSystem.DirectoryExists(archivo_copy + "/") Then
                        ' The folder is removed only when no file is left in it or below it.
                        If My.Computer.FileSystem.GetFiles(archivo_copy + "/", FileIO.SearchOption.SearchAllSubDirectories, "*").Count = 0 Then
                            My.Computer.FileSystem.DeleteDirectory(archivo_copy + "/", FileIO.DeleteDirectoryOption.ThrowIfDirectoryNonEmpty)
                        End If
                    End If


                    Me.Invoke(Sub() ProgressBar1.Value -= 1)

                    cant_archivosrestantes -= 1

                Catch ex As Exception
                    Me.Invoke(Sub() ProgressBar1.Value -= 1)

                    cant_archivosrestantes -= 1
                End Try


            ElseIf tipo_organizar = "m" Then
                Dim archivo_copy As String = ruta_salida + "\" + arg_prefijo + Meses(archi.LastWriteTime.Month) + " " + archi.LastWriteTime.Year.ToString
                If My.Computer.FileSystem.DirectoryExists(archivo_copy + "/") Then
                    If My.Computer.FileSystem.FileExists(archivo_copy + "/" + archi.Name) Then
                        RevertirArchivo(archivo_copy, archi, revertir_mover)
                    End If
                End If

                If My.Computer.FileSystem.DirectoryExists(archivo_copy + "/") Then
                    ' The month folder is removed only when no file is left in it or below it.
                    If My.Computer.FileSystem.GetFiles(archivo_copy + "/", FileIO.SearchOption.SearchAllSubDirectories, "*").Count = 0 Then
                        My.Computer.FileSystem.DeleteDirectory(archivo_copy + "/", FileIO.DeleteDirectoryOption.DeleteAllContents)
                    End If
                    ''Solo borra eso
                End If

                Me.Invoke(Sub() ProgressBar1.Value -= 1)

                cant_archivosrestantes -= 1

            ElseIf tipo_organizar = "y" Then
                Dim archivo_copy As String
                ' The same folder that the mover chose: "FOTOGRAFIAS 2019", "Viaje - 2019", or
                ' "2019+++DURANTE+++2019" whenever arg_año_alt is set.
                If arg_prefijo = "" Then
                    archivo_copy = ruta_salida + "\" + "FOTOGRAFIAS " + archi.LastWriteTime.Year.ToString
                Else
                    archivo_copy = ruta_salida + "\" + arg_prefijo + archi.LastWriteTime.Year.ToString
                End If
                If arg_año_alt = True Then
                    archivo_copy = ruta_salida + "\" + archi.LastWriteTime.Year.ToString + "+++DURANTE+++" + archi.LastWriteTime.Year.ToString
                End If

                If My.Computer.FileSystem.DirectoryExists(archivo_copy + "/") Then
                    If My.Computer.FileSystem.FileExists(archivo_copy + "/" + archi.Name) Then
                        RevertirArchivo(archivo_copy, archi, revertir_mover)
                    End If
                    'Y si está vacio el archivo??.
                    If My.Computer.FileSystem.DirectoryExists(archivo_copy + "/") Then
                        If My.Computer.FileSystem.GetFiles(archivo_copy + "/", FileIO.SearchOption.SearchAllSubDirectories, "*").Count = 0 Then
                            My.Computer.FileSystem.DeleteDirectory(archivo_copy + "/", FileIO.DeleteDirectoryOption.ThrowIfDirectoryNonEmpty)
                        End If
                    End If
                End If

                Me.Invoke(Sub() ProgressBar1.Value -= 1)

                cant_archivosrestantes -= 1

            ElseIf tipo_organizar = "r" Then
                Dim archivo_copy As String
                If arg_prefijo <> "" Then
                    archivo_copy = ruta_salida + "\" + arg_prefijo + archi.LastWriteTime.Year.ToString + "\" + arg_prefijo + Meses(archi.LastWriteTime.Month) + " " + archi.LastWriteTime.Year.ToString + "\" + arg_prefijo + archi.LastWriteTime.Day.ToString + " " + Meses(archi.LastWriteTime.Month)
                Else
                    archivo_copy = ruta_salida + "\" + "FOTOGRAFIAS " + archi.LastWriteTime.Year.ToString + "\" + Meses(archi.LastWriteTime.Month) + " " + archi.LastWriteTime.Year.ToString + "\" + archi.LastWriteTime.Day.ToString + " " + Meses(archi.LastWriteTime.Month)
                End If
                If arg_raiz_solonumeros = True Then
                    archivo_copy = ruta_salida + "\" + archi.LastWriteTime.Year.ToString + "\" + Meses(archi.LastWriteTime.Month) + "\" + archi.LastWriteTime.Day.ToString
                End If
                If My.Computer.FileSystem.DirectoryExists(archivo_copy + "/") Then
                    If My.Computer.FileSystem.FileExists(archivo_copy + "/" + archi.Name) Then
                        RevertirArchivo(archivo_copy, archi, revertir_mover)
                    End If
                    'Y si está vacio el archivo??.
                    If My.Computer.FileSystem.DirectoryExists(archivo_copy + "/") Then
                        ' Only the deepest day folder is checked; the year and month folders above
                        ' it stay.
                        If My.Computer.FileSystem.GetFiles(archivo_copy + "/", FileIO.SearchOption.SearchAllSubDirectories, "*").Count = 0 Then
                            My.Computer.FileSystem.DeleteDirectory(archivo_copy + "/", FileIO.DeleteDirectoryOption.ThrowIfDirectoryNonEmpty)
                        End If
                    End If
                End If

                Me.Invoke(Sub() ProgressBar1.Value -= 1)

                cant_archivosrestantes -= 1

            End If

            cantidad_pura -= archi.Length

            Dim conversion As Double = Math.Round(cantidad_pura / 1024 / 1024, 2)
            cant_tamañorestante = conversion.ToString
            If cant_tamañorestante > 1024 Then
                conversion = Math.Round(cant_tamañorestante / 1024, 2)
                cant_tamañorestante = conversion.ToString + " GB"
            Else
                cant_tamañorestante = cant_tamañorestante + " MB"
            End If
            Me.Invoke(Sub() Label13.Text = cant_archivosrestantes.ToString + " (" + cant_tamañorestante + ")")
        Next
    End Sub
    Private Sub Subproceso_revertir_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles subproceso_revertir.RunWorkerCompleted
        Label5.Text = "Finalizando..."
        Button1.Enabled = False
        Button2.Enabled = False
        PictureBox2.Image = My.Resources.auto_check
        PictureBox3.Image = My.Resources.load
        tiempo_final.Enabled = True
    End Sub

#End Region

    ''' <summary>
    ''' Runs once per second from form creation, since the designer enables tiempo; e.g. 3725 ticks
    ''' shows " 01:02:05".
    ''' </summary>
    Private Sub Tiempo_Tick(sender As Object, e As EventArgs) Handles tiempo.Tick

        tiempo_s += 1

        If tiempo_s >= 60 Then
            tiempo_m += 1
            tiempo_s = 0
        End If

        If tiempo_m >= 60 Then
            tiempo_h += 1
            tiempo_m = 0

        End If


        If tiempo_s < 10 Then
            sec = ":0" + tiempo_s.ToString
        Else
            sec = ":" + tiempo_s.ToString
        End If
        If tiempo_m < 10 Then
            min = ":0" + tiempo_m.ToString
        Else
            min = ":" + tiempo_m.ToString
        End If
        If tiempo_h < 10 Then
            ' Hours under 10 get a leading space and zero; from 10 up there is no space.
            hrs = " 0" + tiempo_h.ToString
        Else
            hrs = tiempo_h.ToString
        End If

        Label16.Text = hrs + min + sec
    End Sub

    ''' <summary>
    ''' Disabled first so the summary opens once; the codes are replaced by display text for the
    ''' summary window.
    ''' </summary>
    Private Sub tiempo_final_Tick(sender As Object, e As EventArgs) Handles tiempo_final.Tick
        tiempo.Enabled = False
        tiempo_final.Enabled = False
        If tipo_proceso = "rev" Then
            tipo_proceso = "Revertir operación"
            cant_archivostransferidos = 0
            cant_tamañorestante = "0 MB"

        ElseIf tipo_proceso = "can" Then
            tipo_proceso = "Proceso sin terminar"
        ElseIf tipo_proceso = "c" Then
            tipo_proceso = "Copiar"
            cant_tamañorestante = cant_archivostamaño
        ElseIf tipo_proceso = "m" Then
            tipo_proceso = "Mover"
            cant_tamañorestante = cant_archivostamaño
        End If

        If tipo_organizar = "d" Then
            tipo_organizar = "Individual por Dias"
        ElseIf tipo_organizar = "m" Then
            tipo_organizar = "Individual por Meses"
        ElseIf tipo_organizar = "y" Then
            tipo_organizar = "Individual por Años"
        Else
            ' Any code other than d, m or y is shown as the root layout.
            tipo_organizar = "Raiz (Dias, Meses y Años)"
        End If

        Dim allDrives() As DriveInfo = DriveInfo.GetDrives()

        For Each d As DriveInfo In allDrives
            ' Matches the first segment of ruta_salida, e.g. "D:\Fotos" gives "D:\"; a path with
            ' no drive letter matches nothing and leaves cant_capacidadrestante unchanged.
            If d.Name = (Split(ruta_salida, "\")(0) + "\") Then
                'Propiedades de instancia
                cant_capacidadrestante = Math.Round((d.TotalFreeSpace) / 1024 / 1024, 2).ToString
                If cant_capacidadrestante > 1024 Then
                    cant_capacidadrestante = Math.Round(cant_capacidadrestante / 1024, 2).ToString + " GB"
                Else
                    cant_capacidadrestante = cant_capacidadrestante + " MB"
                End If

            End If
        Next
        ' Read before Close so the summary keeps the final elapsed time.
        est_tiempo = Label16.Text

        ' Show does not wait, so this form closes right after the summary opens.
        finished_dialog.Show()
        Close()
    End Sub

    Private Sub consejo_Tick(sender As Object, e As EventArgs) Handles consejo.Tick
        ' Dim consejos(10) gives 11 tips, indexes 0 to 10.
        Dim consejos(10) As String

        consejos(0) = "El tiempo que tarda la operación esta condicionado por el numero de  fotografias,
la velocidad del disco y el medio en el que se almacenan las fotografias."
        consejos(1) = "¿Sabias? Con este programa puedes seleccionar varios tipos de organización, diferentes operaciones,
como copiar y mover e incluso poner prefijos personalizados."
        consejos(2) = "Copiar archivos en pequeñas tandas puede resultar mas rapido si se hace controladamente, ya que esto
no sobrecarga el buffer del sistema."
        consejos(3) = "¿Sabias? Organizador de Fotos es un programa de PelsaTix, de la familia de programas DORVITRA."
        consejos(4) = "No hace falta cerrar programas para que se copie mas rapido; puedes trabajar mientras se completa el proceso
pero, considera cerrar aquellos programas que consuman muchos recursos o accedan mucho al disco para mejorar el rendimiento."
        consejos(5) = "¿Sabias? Realmente, ¡este programa puede ser usado con cualquier tipo de archivo!."
        consejos(6) = "¿Sabias? Este programa es MADE IN SPAIN."
        consejos(7) = "La transferencia de datos por USB es mas rapida si se usa un puerto y un dispositivo USB 3.0."
        consejos(8) = "Entra en las opciones del programa para poder configurar a tu gusto tus preferencias y optimizar el rendimiento."
        consejos(9) = "El programa puede operar durante varias horas sin problemas, deja tu equipo encendido todo el tiempo necesario y
el programa se ocupara de todo."
        consejos(10) = "Al finalizar la operación, se te mostrara una ventana con estadisticas. Ahí puedes observar información sobre el
proceso, como archivos, datos y errores de transferencias ademas de otras estadisticas como horas de uso."
        Dim rand As New Random
        ' The upper bound of Next is exclusive, so every index from 0 to 10 can be picked.
        Dim numrandom As Integer = rand.Next(0, consejos.Length)
        Label2.Text = consejos(numrandom)

    End Sub
End Class
