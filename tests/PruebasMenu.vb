Imports System.IO

''' <summary>
''' Drives the main menu as a user would and checks what it shows, through control text or the title
''' and text of the modal boxes that Responder answers. The update check is steered by pointing web
''' requests at the local server from Ayuda, which serves a chosen version or refuses the
''' connection.
''' </summary>
Public Class PruebasMenu
    Inherits Prueba

    <Fact>
    Sub Inicio_muestra_la_version_del_ensamblado()
        My.Forms.MainMenu.Show()
        Assert.Equal("Versión: " & versionPrograma, My.Forms.MainMenu.Label4.Text)
    End Sub

    <Fact>
    Sub Opciones_avisa_que_esta_en_desarrollo()
        My.Forms.MainMenu.Show()
        Dim vistas = Responder(Sub() My.Forms.MainMenu.Button3.PerformClick(), "OK")
        Assert.StartsWith("Función en desarrollo: Lo sentimos", vistas.Single())
    End Sub

    <Fact>
    Sub Salir_pide_confirmacion_y_No_deja_el_menu_abierto()
        Dim menu = My.Forms.MainMenu
        menu.Show()
        Dim vistas = Responder(Sub() menu.Close(), "No")
        Assert.Equal("Salir: ¿Estas seguro que quieres salir?", vistas.Single())
        Assert.True(menu.Visible)
    End Sub

    <Fact>
    Sub Comprobar_actualizacion_ofrece_solo_una_version_mas_nueva_y_avisa_sin_servidor()
        ServirVersion("9.0.0.0")
        Assert.StartsWith("Actualización 9.0.0.0", Responder(Sub() comprobarUpdate(), "No").Single())
        ServirVersion(versionPrograma)
        ' When the served version equals the program's own, no box opens, so neither prepared
        ' answer is used and the list stays empty.
        Assert.Empty(Responder(Sub() comprobarUpdate(), "No", "OK"))
        SinServidor()
        Assert.EndsWith("0x1", Responder(Sub() comprobarUpdate(), "OK").Single())
    End Sub

    <Fact>
    Sub Ver_fotografias_abre_el_explorador()
        Dim carpeta = CarpetaNueva()
        Dim explorador = Path.Combine(carpeta, "explorer.exe")
        ' This shell script, named explorer.exe and placed first on PATH, leaves a marker file
        ' when it runs, so the test only waits for that file.
        File.WriteAllText(explorador, "#!/bin/sh" & vbLf & "touch """ & explorador & ".abierto""" & vbLf)
        Process.Start("chmod", "+x " & explorador).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", carpeta & ":" & Environment.GetEnvironmentVariable("PATH"))
        My.Forms.MainMenu.Show()
        My.Forms.MainMenu.Button2.PerformClick()
        Esperar(Function() File.Exists(explorador & ".abierto"))
    End Sub
End Class
