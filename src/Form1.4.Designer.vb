Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonAtCommand As Button
    Friend WithEvents Label28 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label36 As Label
    Friend WithEvents TextBoxNodeID As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents ComboBoxCANMode As ComboBox
    Friend WithEvents GroupBoxSemaphore As GroupBox
    Friend WithEvents CheckBoxEnableLED As CheckBox
    Friend WithEvents Label37 As Label
    Friend WithEvents TextBoxNodeLED As TextBox
    Friend WithEvents ButtonALLOFF As Button
End Class
