<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dim at class level makes this field Private. It is Nothing until some code assigns it, so
    ''' any use before that raises a NullReferenceException.
    ''' </summary>
    Dim AT As Comandi_AT

    'Richiesto dalla finestra di progettazione Windows Form
    Private components As System.ComponentModel.IContainer

End Class
