Imports System.IO

''' <summary>
''' Runs whole operations through Ejecutar on two dated test photos and checks the folder trees, the
''' summary labels, and how pausing and each stop answer change what reaches the destination. Each
''' run gets a fresh destination, except where a later run reuses one that already holds the files.
''' </summary>
Public Class PruebasOrganizar
    Inherits Prueba

    <Fact>
    Sub Organizar_pone_cada_archivo_en_la_carpeta_de_su_fecha()
        Dim origen = FotosDePrueba()
        Dim destino As String
        ' Each tuple is the organisation letter, prefix, alternate option and expected folder of
        ' a.jpg, dated 3 May 2019. For example, "r" with the option gives 2019/MAYO/3, while "r"
        ' with prefix Viaje puts "Viaje - " on every level.
        For Each caso In {("d", "", False, "3 MAYO"), ("m", "Viaje", False, "Viaje - MAYO 2019"),
                          ("y", "", False, "FOTOGRAFIAS 2019"), ("y", "Viaje", True, "2019+++DURANTE+++2019"),
                          ("r", "", False, "FOTOGRAFIAS 2019/MAYO 2019/3 MAYO"), ("r", "Viaje", False, "Viaje - 2019/Viaje - MAYO 2019/Viaje - 3 MAYO"),
                          ("r", "", True, "2019/MAYO/3")}
            destino = CarpetaNueva()
            Ejecutar(origen, destino, caso.Item1, caso.Item2, caso.Item3)
            Assert.True(File.Exists(Path.Combine(destino, caso.Item4, "a.jpg")), caso.ToString())
            ' Two files confirms that b.jpg also arrived, in its own dated folder.
            Assert.Equal(2, Archivos(destino).Length)
        Next
        ' Copying leaves the source intact after every case.
        Assert.Equal(2, Archivos(origen).Length)
        ' Los archivos ya están en el destino: la copia falla y el resumen la da por sin terminar.
        Assert.Equal("Proceso sin terminar", Ejecutar(origen, destino, "r", "", True).Label10.Text)

        Dim destinoMover = CarpetaNueva()
        Dim resumen = Ejecutar(origen, destinoMover, "d", mover:=True)
        Assert.Empty(Archivos(origen))
        ' b.jpg, dated 31 December 2020, gets its own day folder.
        Assert.True(File.Exists(Path.Combine(destinoMover, "31 DICIEMBRE", "b.jpg")))
        Assert.Equal({"Mover", "Individual por Dias", "2"}, {resumen.Label10.Text, resumen.Label11.Text, resumen.Label12.Text})
        ' The elapsed time is hh:mm:ss, with an optional leading space.
        Assert.Matches("^ ?\d\d:\d\d:\d\d$", resumen.Label17.Text)
        resumen.Button1.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of MainMenu).Single().Visible)
    End Sub

    <Fact>
    Sub Sin_carpeta_avisa_y_no_comienza()
        My.Forms.MainMenu.Show()
        My.Forms.MainMenu.Button1.PerformClick()
        My.Forms.AñadirFotos.TextBox1.Text = FotosDePrueba()
        Assert.StartsWith("Faltan carpetas", Responder(Sub() My.Forms.AñadirFotos.Button3.PerformClick(), "OK").Single())
        Assert.False(Application.OpenForms.OfType(Of Auto1).Any())
    End Sub

    <Fact>
    Sub Pausar_espera_entre_archivos_y_Seguir_continua()
        Dim destino = CarpetaNueva()
        Ejecutar(FotosDePrueba(), destino, "d", durante:=
            Sub(auto)
                ' The first click pauses. After two seconds nothing has been copied yet, and a
                ' second click restores the processing text.
                auto.Button1.PerformClick()
                Assert.Equal({"Pausado", "Seguir"}, {auto.Label5.Text, auto.Button1.Text})
                Dim fin = Date.Now.AddSeconds(2)
                Esperar(Function() Date.Now > fin)
                Assert.Empty(Archivos(destino))
                auto.Button1.PerformClick()
                Assert.Equal({"Procesando...", "Pausar"}, {auto.Label5.Text, auto.Button1.Text})
            End Sub)
        Assert.Equal(2, Archivos(destino).Length)
    End Sub

    <Fact>
    Sub Cancelar_continua_conserva_o_revierte_segun_la_respuesta()
        ' Auto1 espera solo entre archivos: se cancela antes del primero, y la reversión borra lo que
        ' copió la primera ejecución.
        Dim origen = FotosDePrueba()
        Dim destino = CarpetaNueva()
        Dim resumen = Ejecutar(origen, destino, "y", durante:=Sub(auto) Responder(Sub() auto.Button2.PerformClick(), "Continuar"))
        Assert.Equal("Copiar", resumen.Label10.Text)
        Assert.Equal(2, Archivos(destino).Length)

        resumen = Ejecutar(origen, destino, "y", durante:=Sub(auto) Responder(Sub() auto.Button2.PerformClick(), "Cancelar y conservar"))
        ' Cancelling with keep reports zero transferred files, and the files from the first run
        ' stay.
        Assert.Equal({"Proceso sin terminar", "0"}, {resumen.Label10.Text, resumen.Label14.Text})
        Assert.Equal(2, Archivos(destino).Length)

        resumen = Ejecutar(origen, destino, "y", durante:=Sub(auto) Responder(Sub() auto.Button2.PerformClick(), "Revertir"))
        Assert.Equal("Revertir operación", resumen.Label10.Text)
        ' Counting entries rather than files also checks that the created year folders are gone.
        Assert.Empty(Directory.GetFileSystemEntries(destino))
        Assert.Equal(2, Archivos(origen).Length)

        ' Al mover por meses se revierte tras el primer archivo: vuelve al origen y la carpeta del mes
        ' conserva lo que ya tenía.
        Dim otra = Path.Combine(destino, "MAYO 2019", "otra.jpg")
        Directory.CreateDirectory(Path.GetDirectoryName(otra))
        File.WriteAllText(otra, "otra")
        ' BeginInvoke defers the stop click until the text-change handler returns, which happens
        ' once Auto1 reports copying.
        Ejecutar(origen, destino, "m", mover:=True, durante:=
            Sub(auto) AddHandler auto.Label5.TextChanged,
                Sub() If auto.Label5.Text.StartsWith("Copiando") Then auto.BeginInvoke(New Action(Sub() Responder(Sub() auto.Button2.PerformClick(), "Revertir"))))
        Assert.Equal({otra}, Archivos(destino))
        Assert.Equal(2, Archivos(origen).Length)
    End Sub
End Class
