Imports System.Runtime.InteropServices
Module global_var
    ''' <summary>
    ''' Shared state written and read across forms; MainMenu_Load resets all of these fields to
    ''' Nothing.
    ''' </summary>
    Public tipo_proceso, tipo_organizar, arg_prefijo As String
    Public arg_año_alt, arg_raiz_solonumeros As Boolean
    Public ruta_entrada, ruta_salida As String

    Declare Auto Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Public cant_archivostotal, cant_archivostamaño, cant_capacidadrestante, cant_archivostransferidos As String
    ''' <summary>
    ''' The Integer 0 is converted implicitly, so the initial value is the string "0".
    ''' </summary>
    Public cant_tamañorestante As String = 0
    Public est_tiempo As String

    ''' <summary>
    ''' ChangeProgBarColor passes each value unchanged as wParam.
    ''' </summary>
    Enum ProgressBarColor
        Green = &H1
        Red = &H2
        Yellow = &H3
    End Enum

    Public Sub ChangeProgBarColor(ByVal ProgressBar_Name As ProgressBar, ByVal ProgressBar_Color As ProgressBarColor)
        ' Reading Handle creates the control's window if it does not exist yet; the colour goes in
        ' wParam and lParam is always 0.
        SendMessage(ProgressBar_Name.Handle, &H410, ProgressBar_Color, 0)
    End Sub

    ''' <summary>
    ''' Compares a remote version text with the running assembly version and, if the remote one is
    ''' newer and the user agrees, replaces the executable in place. fase records the last step
    ''' reached so the Catch block can report the matching error. mostrarMensaje only controls the
    ''' "no updates" notice; errors are always shown.
    ''' </summary>
    Public Sub comprobarUpdate(Optional mostrarMensaje As Boolean = False)
        Dim fase As Integer
        Try
            fase = 1
            Dim Req As System.Net.WebRequest
            Dim Resp As System.Net.WebResponse
            Dim objStream As System.IO.Stream
            Dim objReader As System.IO.StreamReader
            Dim sLine As String = ""

            'create your connect
            Req = System.Net.WebRequest.Create("http://updates.example/ODF/ver.txt")
            Resp = Req.GetResponse

            'read the response
            objStream = Resp.GetResponseStream

            objReader = New System.IO.StreamReader(objStream)
            fase = 2
            sLine = objReader.ReadToEnd

            'showing a popup
            Dim versionRemota As Version = Nothing
            If Version.TryParse(sLine.Trim, versionRemota) AndAlso versionRemota > My.Application.Info.Version Then
                ' The title uses the untrimmed text, so a trailing line break may appear in it.
                Dim update As MsgBoxResult = MsgBox("¡Buenas noticias!, hay una nueva actualización." & vbCrLf & vbCrLf & "¿Deseas actualizar ahora?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Actualización " & sLine & " " & My.Application.Info.Title)
                If update = MsgBoxResult.Yes Then
                    MessageBox.Show("Actualizando programa, espere un momento..." & vbCrLf & "Pulse Aceptar para comenzar instalación.", "Actualizador", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    fase = 3
                    ' The running file is renamed rather than deleted, which frees its name before
                    ' the download writes the new file.
                    My.Computer.FileSystem.RenameFile(Application.ExecutablePath, "ODF_OLD.exe")
                    fase = 4
                    ' Passes False for the progress UI, a 20000 ms timeout and True to overwrite
                    ' an existing file.
                    My.Computer.Network.DownloadFile("ftp://files.example/public_html/ODF/OrganizadorDeFotos.exe", My.Application.Info.DirectoryPath & "/OrganizadorDeFotos.exe", "FTP_USER_PLACEHOLDER", "FTP_PASSWORD_PLACEHOLDER", False, 20000, True)
                    fase = 5
                    ' The three-second wait gives this process time to exit through End before cmd
                    ' deletes the old file.
                    Dim psi As New ProcessStartInfo("cmd.exe", "/c timeout 3 /nobreak & del """ & My.Application.Info.DirectoryPath & "\ODF_OLD.exe""")
                    psi.WindowStyle = ProcessWindowStyle.Normal

                    Diagnostics.Process.Start(psi)
                    fase = 6
                    Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "/OrganizadorDeFotos.exe")
                    End
                End If
            Else
                If mostrarMensaje = True Then MessageBox.Show("No hay nuevas actualizaciones.", "Actualizador", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            ' This is reached only when no update was installed; errors while closing are ignored.
            Try
                objReader.Close()
                objStream.Close()
            Catch ex As Exception
            End Try
        Catch ex As Exception
            ' Phase 1 covers request creation, the connection and getting the response.
            If fase = 1 Then MsgBox("Error: No se puede conectar al servidor. Puede que el servidor este fuera de servicio en este momento. Compruebe su conexión a internet o contacte con el soporte tecnico. 0x1")
            If fase = 2 Then MsgBox("Error: No se puede leer la versión. Compruebe su conexión a internet o contacte con el sporte tecnico. 0x2")
            If fase = 3 Then MsgBox("Error: No se puede actualizar la aplicación (R). Compruebe que el archivo original es accesible. 0x3")
            ' When the download fails, the renamed original is moved back over the executable path
            ' before the error message is shown.
            If fase = 4 Then My.Computer.FileSystem.MoveFile(My.Application.Info.DirectoryPath & "/ODF_OLD.exe", Application.ExecutablePath, True)
            If fase = 4 Then MsgBox("Error: No se puede descargar la actualización. Puede que el servidor este fuera de servicio en este momento. Compruebe su conexión a internet o contacte con el soporte tecnico. 0x4")
            If fase = 5 Then MsgBox("Error: No se puede actualizar la aplicación (CMD). Compruebe que el archivo original es accesible y Windows este instalado correctamente. 0x5")
            If fase = 6 Then MsgBox("Error: No se puede iniciar la aplicación actualizada. Compruebe que el archivo actualizado es accesible y no has cambiado el nombre. Puede iniciarlo manualmente desde la ruta de la aplicación original. 0x6")
        End Try
    End Sub

End Module
