<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Serial link to the controller, created in Form1_Load.
    Dim AT As Comandi_AT

    'Richiesto dalla finestra di progettazione Windows Form
    Private components As System.ComponentModel.IContainer

End Class
