''' <summary>
''' Cada botón cierra el dialogo con su DialogResult, que Auto1 lee: OK revierte, Ignore cancela y
''' conserva lo hecho, Cancel sigue con el proceso.
''' </summary>
Public Class stop_dialog

End Class
