Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.BtnDisconnetti = New System.Windows.Forms.Button()
        Me.BtnConnetti = New System.Windows.Forms.Button()
        Me.PanelConnectionStatus = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelReadErrors = New System.Windows.Forms.Label()
        Me.PingBox = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OverheadBox = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelPing = New System.Windows.Forms.Label()
        Me.LabelConnected = New System.Windows.Forms.Label()
        Me.LabelConnStatus = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.PanelConf = New System.Windows.Forms.Panel()
        Me.TabControlIO = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PanelUWB = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CheckboxTagVibr = New System.Windows.Forms.CheckBox()
        Me.CheckboxTagBuzz = New System.Windows.Forms.CheckBox()
        Me.CheckboxAnchorBuzz = New System.Windows.Forms.CheckBox()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.TextBoxUwbRange1 = New System.Windows.Forms.TextBox()
        Me.TextBoxUWBRedTruck = New System.Windows.Forms.TextBox()
        Me.TextBoxUWBYellowTruck = New System.Windows.Forms.TextBox()
        Me.TextBoxUWBRedPed = New System.Windows.Forms.TextBox()
        Me.TextBoxUWBYellowPed = New System.Windows.Forms.TextBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBoxSemaphore = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBoxNodeLED = New System.Windows.Forms.TextBox()
        Me.CheckBoxEnableLED = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBoxNodeID = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.CheckBoxAcquireIN1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAcquireIP2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAcquireIP1 = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ComboBoxCANMode = New System.Windows.Forms.ComboBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.RL3 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.RL1 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.RL2 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.IP4 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.IP3 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.IP2 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.IP1 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonALLOFF = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBoxGREENTR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGREENPY = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGREENDR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxYELLOWDR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGREENTY = New System.Windows.Forms.CheckBox()
        Me.CheckBoxYELLOWTY = New System.Windows.Forms.CheckBox()
        Me.CheckBoxYELLOWTR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL2PG = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL1CG = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL1PR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL1CR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL1PG = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL1DR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL2PR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL2CR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL2CG = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL2DR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL3PR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL3CR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL3PG = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL3CG = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL3DR = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBoxREDPR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxREDTR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxREDPY = New System.Windows.Forms.CheckBox()
        Me.CheckBoxREDTY = New System.Windows.Forms.CheckBox()
        Me.CheckBoxREDDR = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CheckBoxYELLOWPR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxYELLOWPY = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBEEPPR = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CheckBoxBEEPPY = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBEEPTR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGREENPR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBEEPTY = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBEEPDR = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBoxRL1DNR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL2DNR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL3DNR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBEEPDNR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxREDDNR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxYELLOWDNR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGREENDNR = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RL3NC = New System.Windows.Forms.RadioButton()
        Me.RL3NO = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RL2NC = New System.Windows.Forms.RadioButton()
        Me.RL2NO = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RL1NC = New System.Windows.Forms.RadioButton()
        Me.RL1NO = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ButtonAtCommand = New System.Windows.Forms.Button()
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelConnectionStatus.SuspendLayout()
        Me.PanelConf.SuspendLayout()
        Me.TabControlIO.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.PanelUWB.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBoxSemaphore.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnDisconnetti
        '
        Me.BtnDisconnetti.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnDisconnetti.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnDisconnetti.Location = New System.Drawing.Point(98, 3)
        Me.BtnDisconnetti.Name = "BtnDisconnetti"
        Me.BtnDisconnetti.Size = New System.Drawing.Size(94, 26)
        Me.BtnDisconnetti.TabIndex = 119
        Me.BtnDisconnetti.Text = "Disconnect"
        Me.BtnDisconnetti.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnDisconnetti.UseVisualStyleBackColor = True
        '
        'BtnConnetti
        '
        Me.BtnConnetti.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnConnetti.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnConnetti.Location = New System.Drawing.Point(3, 3)
        Me.BtnConnetti.Name = "BtnConnetti"
        Me.BtnConnetti.Size = New System.Drawing.Size(82, 26)
        Me.BtnConnetti.TabIndex = 118
        Me.BtnConnetti.Text = "Connect"
        Me.BtnConnetti.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnConnetti.UseVisualStyleBackColor = True
        '
        'PanelConnectionStatus
        '
        Me.PanelConnectionStatus.Controls.Add(Me.Label5)
        Me.PanelConnectionStatus.Controls.Add(Me.LabelReadErrors)
        Me.PanelConnectionStatus.Controls.Add(Me.PingBox)
        Me.PanelConnectionStatus.Controls.Add(Me.Label6)
        Me.PanelConnectionStatus.Controls.Add(Me.Label4)
        Me.PanelConnectionStatus.Controls.Add(Me.OverheadBox)
        Me.PanelConnectionStatus.Controls.Add(Me.Label3)
        Me.PanelConnectionStatus.Controls.Add(Me.LabelPing)
        Me.PanelConnectionStatus.Controls.Add(Me.LabelConnected)
        Me.PanelConnectionStatus.Controls.Add(Me.LabelConnStatus)
        Me.PanelConnectionStatus.Location = New System.Drawing.Point(3, 35)
        Me.PanelConnectionStatus.Name = "PanelConnectionStatus"
        Me.PanelConnectionStatus.Size = New System.Drawing.Size(200, 87)
        Me.PanelConnectionStatus.TabIndex = 125
        Me.PanelConnectionStatus.Tag = "DONTLOAD"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(125, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 13)
        Me.Label5.TabIndex = 125
        Me.Label5.Text = "ms"
        '
        'LabelReadErrors
        '
        Me.LabelReadErrors.AutoSize = True
        Me.LabelReadErrors.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelReadErrors.Location = New System.Drawing.Point(103, 68)
        Me.LabelReadErrors.Name = "LabelReadErrors"
        Me.LabelReadErrors.Size = New System.Drawing.Size(13, 13)
        Me.LabelReadErrors.TabIndex = 124
        Me.LabelReadErrors.Text = "0"
        '
        'PingBox
        '
        Me.PingBox.AutoSize = True
        Me.PingBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PingBox.Location = New System.Drawing.Point(103, 48)
        Me.PingBox.Name = "PingBox"
        Me.PingBox.Size = New System.Drawing.Size(13, 13)
        Me.PingBox.TabIndex = 124
        Me.PingBox.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(3, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 13)
        Me.Label6.TabIndex = 123
        Me.Label6.Text = "Errori di lettura:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(3, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 123
        Me.Label4.Text = "Errore max:"
        '
        'OverheadBox
        '
        Me.OverheadBox.AutoSize = True
        Me.OverheadBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OverheadBox.Location = New System.Drawing.Point(103, 28)
        Me.OverheadBox.Name = "OverheadBox"
        Me.OverheadBox.Size = New System.Drawing.Size(13, 13)
        Me.OverheadBox.TabIndex = 122
        Me.OverheadBox.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(125, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 13)
        Me.Label3.TabIndex = 121
        Me.Label3.Text = "ms"
        '
        'LabelPing
        '
        Me.LabelPing.AutoSize = True
        Me.LabelPing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelPing.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelPing.Location = New System.Drawing.Point(3, 28)
        Me.LabelPing.Name = "LabelPing"
        Me.LabelPing.Size = New System.Drawing.Size(89, 13)
        Me.LabelPing.TabIndex = 120
        Me.LabelPing.Text = "Tempo lettura:"
        '
        'LabelConnected
        '
        Me.LabelConnected.AutoSize = True
        Me.LabelConnected.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelConnected.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelConnected.Location = New System.Drawing.Point(103, 9)
        Me.LabelConnected.Name = "LabelConnected"
        Me.LabelConnected.Size = New System.Drawing.Size(68, 13)
        Me.LabelConnected.TabIndex = 1
        Me.LabelConnected.Text = "Disconnesso"
        '
        'LabelConnStatus
        '
        Me.LabelConnStatus.AutoSize = True
        Me.LabelConnStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelConnStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelConnStatus.Location = New System.Drawing.Point(3, 9)
        Me.LabelConnStatus.Name = "LabelConnStatus"
        Me.LabelConnStatus.Size = New System.Drawing.Size(47, 13)
        Me.LabelConnStatus.TabIndex = 0
        Me.LabelConnStatus.Text = "Status:"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(19, 17)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(109, 17)
        Me.CheckBox1.TabIndex = 126
        Me.CheckBox1.Text = "Standalone mode"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'PanelConf
        '
        Me.PanelConf.Controls.Add(Me.TabControlIO)
        Me.PanelConf.Controls.Add(Me.Panel1)
        Me.PanelConf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelConf.Enabled = False
        Me.PanelConf.Location = New System.Drawing.Point(0, 64)
        Me.PanelConf.Name = "PanelConf"
        Me.PanelConf.Size = New System.Drawing.Size(800, 583)
        Me.PanelConf.TabIndex = 127
        '
        'TabControlIO
        '
        Me.TabControlIO.Controls.Add(Me.TabPage3)
        Me.TabControlIO.Controls.Add(Me.TabPage1)
        Me.TabControlIO.Controls.Add(Me.TabPage4)
        Me.TabControlIO.Controls.Add(Me.TabPage2)
        Me.TabControlIO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlIO.Location = New System.Drawing.Point(0, 0)
        Me.TabControlIO.Name = "TabControlIO"
        Me.TabControlIO.SelectedIndex = 0
        Me.TabControlIO.Size = New System.Drawing.Size(800, 545)
        Me.TabControlIO.TabIndex = 129
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PanelUWB)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(792, 519)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Distances"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PanelUWB
        '
        Me.PanelUWB.Controls.Add(Me.Label24)
        Me.PanelUWB.Controls.Add(Me.Label22)
        Me.PanelUWB.Controls.Add(Me.Label20)
        Me.PanelUWB.Controls.Add(Me.Label19)
        Me.PanelUWB.Controls.Add(Me.CheckboxTagVibr)
        Me.PanelUWB.Controls.Add(Me.CheckboxTagBuzz)
        Me.PanelUWB.Controls.Add(Me.CheckboxAnchorBuzz)
        Me.PanelUWB.Controls.Add(Me.Label175)
        Me.PanelUWB.Controls.Add(Me.Label180)
        Me.PanelUWB.Controls.Add(Me.Label179)
        Me.PanelUWB.Controls.Add(Me.Label178)
        Me.PanelUWB.Controls.Add(Me.Label176)
        Me.PanelUWB.Controls.Add(Me.Label174)
        Me.PanelUWB.Controls.Add(Me.TextBoxUwbRange1)
        Me.PanelUWB.Controls.Add(Me.TextBoxUWBRedTruck)
        Me.PanelUWB.Controls.Add(Me.TextBoxUWBYellowTruck)
        Me.PanelUWB.Controls.Add(Me.TextBoxUWBRedPed)
        Me.PanelUWB.Controls.Add(Me.TextBoxUWBYellowPed)
        Me.PanelUWB.Controls.Add(Me.PictureBox6)
        Me.PanelUWB.Controls.Add(Me.GroupBox31)
        Me.PanelUWB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelUWB.Location = New System.Drawing.Point(3, 3)
        Me.PanelUWB.Name = "PanelUWB"
        Me.PanelUWB.Size = New System.Drawing.Size(786, 513)
        Me.PanelUWB.TabIndex = 20
        Me.PanelUWB.Tag = "DONTLOAD"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label24.Location = New System.Drawing.Point(69, 375)
        Me.Label24.MaximumSize = New System.Drawing.Size(235, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(59, 13)
        Me.Label24.TabIndex = 45
        Me.Label24.Tag = "TAG616"
        Me.Label24.Text = "In meters"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label22.Location = New System.Drawing.Point(344, 376)
        Me.Label22.MaximumSize = New System.Drawing.Size(235, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(59, 13)
        Me.Label22.TabIndex = 44
        Me.Label22.Tag = "TAG616"
        Me.Label22.Text = "In meters"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label20.Location = New System.Drawing.Point(213, 314)
        Me.Label20.MaximumSize = New System.Drawing.Size(235, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 13)
        Me.Label20.TabIndex = 44
        Me.Label20.Tag = "TAG616"
        Me.Label20.Text = "In meters"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label19.Location = New System.Drawing.Point(344, 344)
        Me.Label19.MaximumSize = New System.Drawing.Size(235, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(59, 13)
        Me.Label19.TabIndex = 43
        Me.Label19.Tag = "TAG616"
        Me.Label19.Text = "In meters"
        '
        'CheckboxTagVibr
        '
        Me.CheckboxTagVibr.AutoSize = True
        Me.CheckboxTagVibr.Location = New System.Drawing.Point(40, 69)
        Me.CheckboxTagVibr.Name = "CheckboxTagVibr"
        Me.CheckboxTagVibr.Size = New System.Drawing.Size(110, 17)
        Me.CheckboxTagVibr.TabIndex = 42
        Me.CheckboxTagVibr.Tag = "TAG633"
        Me.CheckboxTagVibr.Text = "Pedestrian rumble"
        Me.CheckboxTagVibr.UseVisualStyleBackColor = True
        '
        'CheckboxTagBuzz
        '
        Me.CheckboxTagBuzz.AutoSize = True
        Me.CheckboxTagBuzz.Location = New System.Drawing.Point(40, 45)
        Me.CheckboxTagBuzz.Name = "CheckboxTagBuzz"
        Me.CheckboxTagBuzz.Size = New System.Drawing.Size(110, 17)
        Me.CheckboxTagBuzz.TabIndex = 41
        Me.CheckboxTagBuzz.Tag = "TAG632"
        Me.CheckboxTagBuzz.Text = "Pedestrian buzzer"
        Me.CheckboxTagBuzz.UseVisualStyleBackColor = True
        '
        'CheckboxAnchorBuzz
        '
        Me.CheckboxAnchorBuzz.AutoSize = True
        Me.CheckboxAnchorBuzz.Location = New System.Drawing.Point(40, 22)
        Me.CheckboxAnchorBuzz.Name = "CheckboxAnchorBuzz"
        Me.CheckboxAnchorBuzz.Size = New System.Drawing.Size(88, 17)
        Me.CheckboxAnchorBuzz.TabIndex = 40
        Me.CheckboxAnchorBuzz.Tag = "TAG631"
        Me.CheckboxAnchorBuzz.Text = "Truck buzzer"
        Me.CheckboxAnchorBuzz.UseVisualStyleBackColor = True
        Me.CheckboxAnchorBuzz.Visible = False
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label175.Location = New System.Drawing.Point(69, 344)
        Me.Label175.MaximumSize = New System.Drawing.Size(235, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(59, 13)
        Me.Label175.TabIndex = 35
        Me.Label175.Tag = "TAG616"
        Me.Label175.Text = "In meters"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label180.Location = New System.Drawing.Point(325, 363)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(114, 13)
        Me.Label180.TabIndex = 34
        Me.Label180.Tag = "TAG617"
        Me.Label180.Text = "Yellow zone trucks"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Red
        Me.Label179.Location = New System.Drawing.Point(320, 331)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(100, 13)
        Me.Label179.TabIndex = 33
        Me.Label179.Tag = "TAG618"
        Me.Label179.Text = "Red zone trucks"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.Red
        Me.Label178.Location = New System.Drawing.Point(44, 332)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(124, 13)
        Me.Label178.TabIndex = 32
        Me.Label178.Tag = "TAG619"
        Me.Label178.Text = "Red zone pedestrian"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label176.Location = New System.Drawing.Point(48, 362)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(144, 13)
        Me.Label176.TabIndex = 30
        Me.Label176.Tag = "TAG621"
        Me.Label176.Text = "Yellow zone pedestrians"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label174.Location = New System.Drawing.Point(211, 301)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(72, 13)
        Me.Label174.TabIndex = 29
        Me.Label174.Tag = "TAG622"
        Me.Label174.Text = "Driver zone"
        '
        'TextBoxUwbRange1
        '
        Me.TextBoxUwbRange1.Location = New System.Drawing.Point(224, 138)
        Me.TextBoxUwbRange1.Name = "TextBoxUwbRange1"
        Me.TextBoxUwbRange1.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxUwbRange1.TabIndex = 23
        Me.TextBoxUwbRange1.Tag = "DONTLOAD"
        '
        'TextBoxUWBRedTruck
        '
        Me.TextBoxUWBRedTruck.Location = New System.Drawing.Point(295, 159)
        Me.TextBoxUWBRedTruck.Name = "TextBoxUWBRedTruck"
        Me.TextBoxUWBRedTruck.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxUWBRedTruck.TabIndex = 27
        Me.TextBoxUWBRedTruck.Tag = "DONTLOAD"
        '
        'TextBoxUWBYellowTruck
        '
        Me.TextBoxUWBYellowTruck.Location = New System.Drawing.Point(355, 192)
        Me.TextBoxUWBYellowTruck.Name = "TextBoxUWBYellowTruck"
        Me.TextBoxUWBYellowTruck.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxUWBYellowTruck.TabIndex = 26
        Me.TextBoxUWBYellowTruck.Tag = "DONTLOAD"
        '
        'TextBoxUWBRedPed
        '
        Me.TextBoxUWBRedPed.Location = New System.Drawing.Point(153, 156)
        Me.TextBoxUWBRedPed.Name = "TextBoxUWBRedPed"
        Me.TextBoxUWBRedPed.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxUWBRedPed.TabIndex = 25
        Me.TextBoxUWBRedPed.Tag = "DONTLOAD"
        '
        'TextBoxUWBYellowPed
        '
        Me.TextBoxUWBYellowPed.Location = New System.Drawing.Point(80, 183)
        Me.TextBoxUWBYellowPed.Name = "TextBoxUWBYellowPed"
        Me.TextBoxUWBYellowPed.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxUWBYellowPed.TabIndex = 24
        Me.TextBoxUWBYellowPed.Tag = "DONTLOAD"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.UWB_ZONE
        Me.PictureBox6.Location = New System.Drawing.Point(26, 10)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(430, 285)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 28
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Tag = "DONTLOAD"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.PictureBox7)
        Me.GroupBox31.Enabled = False
        Me.GroupBox31.Location = New System.Drawing.Point(133, 130)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox31.TabIndex = 39
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Tag = "TAG627"
        Me.GroupBox31.Text = "Connection error, UWB safety not found"
        Me.GroupBox31.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(64, 24)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Tag = "DONTLOAD"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBoxSemaphore)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Panel7)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.CheckBox1)
        Me.TabPage1.Controls.Add(Me.ComboBoxCANMode)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(792, 519)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBoxSemaphore
        '
        Me.GroupBoxSemaphore.Controls.Add(Me.Label37)
        Me.GroupBoxSemaphore.Controls.Add(Me.TextBoxNodeLED)
        Me.GroupBoxSemaphore.Controls.Add(Me.CheckBoxEnableLED)
        Me.GroupBoxSemaphore.Location = New System.Drawing.Point(287, 9)
        Me.GroupBoxSemaphore.Name = "GroupBoxSemaphore"
        Me.GroupBoxSemaphore.Size = New System.Drawing.Size(223, 75)
        Me.GroupBoxSemaphore.TabIndex = 128
        Me.GroupBoxSemaphore.TabStop = False
        Me.GroupBoxSemaphore.Text = "Semaphore LED"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(125, 45)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(47, 13)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "Node ID"
        '
        'TextBoxNodeLED
        '
        Me.TextBoxNodeLED.Location = New System.Drawing.Point(19, 42)
        Me.TextBoxNodeLED.Name = "TextBoxNodeLED"
        Me.TextBoxNodeLED.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxNodeLED.TabIndex = 3
        '
        'CheckBoxEnableLED
        '
        Me.CheckBoxEnableLED.AutoSize = True
        Me.CheckBoxEnableLED.Location = New System.Drawing.Point(19, 19)
        Me.CheckBoxEnableLED.Name = "CheckBoxEnableLED"
        Me.CheckBoxEnableLED.Size = New System.Drawing.Size(65, 17)
        Me.CheckBoxEnableLED.TabIndex = 0
        Me.CheckBoxEnableLED.Text = "Enabled"
        Me.CheckBoxEnableLED.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.TextBoxNodeID)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 74)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(211, 49)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "CANOpen settings"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(113, 22)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(47, 13)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "Node ID"
        '
        'TextBoxNodeID
        '
        Me.TextBoxNodeID.Location = New System.Drawing.Point(7, 19)
        Me.TextBoxNodeID.Name = "TextBoxNodeID"
        Me.TextBoxNodeID.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxNodeID.TabIndex = 0
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.PictureBox1)
        Me.Panel7.Controls.Add(Me.Button3)
        Me.Panel7.Controls.Add(Me.Label34)
        Me.Panel7.Controls.Add(Me.Label33)
        Me.Panel7.Controls.Add(Me.Label32)
        Me.Panel7.Controls.Add(Me.Label30)
        Me.Panel7.Controls.Add(Me.Label28)
        Me.Panel7.Controls.Add(Me.CheckBoxAcquireIN1)
        Me.Panel7.Controls.Add(Me.CheckBoxAcquireIP2)
        Me.Panel7.Controls.Add(Me.CheckBoxAcquireIP1)
        Me.Panel7.Controls.Add(Me.Label26)
        Me.Panel7.Location = New System.Drawing.Point(6, 190)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(776, 323)
        Me.Panel7.TabIndex = 127
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = My.Resources.Resources.IMG_20200820_095130
        Me.PictureBox1.Location = New System.Drawing.Point(37, 80)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(52, 86)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(95, 97)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(111, 48)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Auto setup ButtonBox"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(25, 64)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(470, 13)
        Me.Label34.TabIndex = 8
        Me.Label34.Text = "If you have the ""button box"" you can auto setup the correct parameters using ""Au" &
    "to setup"" Button"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Red
        Me.Label33.Location = New System.Drawing.Point(22, 42)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(98, 13)
        Me.Label33.TabIndex = 7
        Me.Label33.Text = "Automatic setup"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Red
        Me.Label32.Location = New System.Drawing.Point(24, 182)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(83, 13)
        Me.Label32.TabIndex = 6
        Me.Label32.Text = "Manual setup"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(36, 223)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(456, 13)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "I.E : Plug a button to IP1 and press the button for 5 seconds to register the nea" &
    "rest tag as driver"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(24, 206)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(650, 13)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "Select an input ( Positive or Negative ) and the nearest tag will be registered a" &
    "s driver if the selected signal  becomes true for ~5 seconds"
        '
        'CheckBoxAcquireIN1
        '
        Me.CheckBoxAcquireIN1.AutoSize = True
        Me.CheckBoxAcquireIN1.Location = New System.Drawing.Point(65, 299)
        Me.CheckBoxAcquireIN1.Name = "CheckBoxAcquireIN1"
        Me.CheckBoxAcquireIN1.Size = New System.Drawing.Size(43, 17)
        Me.CheckBoxAcquireIN1.TabIndex = 3
        Me.CheckBoxAcquireIN1.Text = "IN1"
        Me.CheckBoxAcquireIN1.UseVisualStyleBackColor = True
        '
        'CheckBoxAcquireIP2
        '
        Me.CheckBoxAcquireIP2.AutoSize = True
        Me.CheckBoxAcquireIP2.Location = New System.Drawing.Point(65, 275)
        Me.CheckBoxAcquireIP2.Name = "CheckBoxAcquireIP2"
        Me.CheckBoxAcquireIP2.Size = New System.Drawing.Size(42, 17)
        Me.CheckBoxAcquireIP2.TabIndex = 2
        Me.CheckBoxAcquireIP2.Text = "IP2"
        Me.CheckBoxAcquireIP2.UseVisualStyleBackColor = True
        '
        'CheckBoxAcquireIP1
        '
        Me.CheckBoxAcquireIP1.AutoSize = True
        Me.CheckBoxAcquireIP1.Location = New System.Drawing.Point(65, 252)
        Me.CheckBoxAcquireIP1.Name = "CheckBoxAcquireIP1"
        Me.CheckBoxAcquireIP1.Size = New System.Drawing.Size(42, 17)
        Me.CheckBoxAcquireIP1.TabIndex = 1
        Me.CheckBoxAcquireIP1.Text = "IP1"
        Me.CheckBoxAcquireIP1.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(10, 6)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(126, 21)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Driver Acquisition"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(145, 50)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(84, 13)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "CAN BUS Mode"
        '
        'ComboBoxCANMode
        '
        Me.ComboBoxCANMode.FormattingEnabled = True
        Me.ComboBoxCANMode.Items.AddRange(New Object() {"Default - Belrabex", "CANOpen"})
        Me.ComboBoxCANMode.Location = New System.Drawing.Point(18, 47)
        Me.ComboBoxCANMode.Name = "ComboBoxCANMode"
        Me.ComboBoxCANMode.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxCANMode.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(792, 519)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Input Output Status"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel9, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel8, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel7, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel6, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel5, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 8
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(786, 513)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.RL3, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label31, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(3, 183)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(780, 24)
        Me.TableLayoutPanel9.TabIndex = 6
        '
        'RL3
        '
        Me.RL3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RL3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RL3.Location = New System.Drawing.Point(393, 0)
        Me.RL3.Name = "RL3"
        Me.RL3.Size = New System.Drawing.Size(384, 24)
        Me.RL3.TabIndex = 1
        Me.RL3.Text = "N/A"
        Me.RL3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Location = New System.Drawing.Point(3, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(384, 24)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Relay 3:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.RL1, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label29, 0, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(3, 123)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(780, 24)
        Me.TableLayoutPanel8.TabIndex = 5
        '
        'RL1
        '
        Me.RL1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RL1.Location = New System.Drawing.Point(393, 0)
        Me.RL1.Name = "RL1"
        Me.RL1.Size = New System.Drawing.Size(384, 24)
        Me.RL1.TabIndex = 1
        Me.RL1.Text = "N/A"
        Me.RL1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Location = New System.Drawing.Point(3, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(384, 24)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Relay 1:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.RL2, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label27, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 153)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(780, 24)
        Me.TableLayoutPanel7.TabIndex = 4
        '
        'RL2
        '
        Me.RL2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RL2.Location = New System.Drawing.Point(393, 0)
        Me.RL2.Name = "RL2"
        Me.RL2.Size = New System.Drawing.Size(384, 24)
        Me.RL2.TabIndex = 1
        Me.RL2.Text = "N/A"
        Me.RL2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Location = New System.Drawing.Point(3, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(384, 24)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Relay 2:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.IP4, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label25, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 93)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(780, 24)
        Me.TableLayoutPanel6.TabIndex = 3
        '
        'IP4
        '
        Me.IP4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP4.Location = New System.Drawing.Point(393, 0)
        Me.IP4.Name = "IP4"
        Me.IP4.Size = New System.Drawing.Size(384, 24)
        Me.IP4.TabIndex = 1
        Me.IP4.Text = "N/A"
        Me.IP4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Location = New System.Drawing.Point(3, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(384, 24)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Negative sense Input :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.IP3, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label23, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 63)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(780, 24)
        Me.TableLayoutPanel5.TabIndex = 2
        '
        'IP3
        '
        Me.IP3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP3.Location = New System.Drawing.Point(393, 0)
        Me.IP3.Name = "IP3"
        Me.IP3.Size = New System.Drawing.Size(384, 24)
        Me.IP3.TabIndex = 1
        Me.IP3.Text = "N/A"
        Me.IP3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Location = New System.Drawing.Point(3, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(384, 24)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Negative sense Input 1:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.IP2, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label21, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 33)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(780, 24)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'IP2
        '
        Me.IP2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP2.Location = New System.Drawing.Point(393, 0)
        Me.IP2.Name = "IP2"
        Me.IP2.Size = New System.Drawing.Size(384, 24)
        Me.IP2.TabIndex = 1
        Me.IP2.Text = "N/A"
        Me.IP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Location = New System.Drawing.Point(3, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(384, 24)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Positive sense Input 2:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.IP1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(780, 24)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'IP1
        '
        Me.IP1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP1.Location = New System.Drawing.Point(393, 0)
        Me.IP1.Name = "IP1"
        Me.IP1.Size = New System.Drawing.Size(384, 24)
        Me.IP1.TabIndex = 1
        Me.IP1.Text = "N/A"
        Me.IP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Location = New System.Drawing.Point(3, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(384, 24)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Positive sense Input 1:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(792, 519)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Output"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonALLOFF)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(786, 453)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "DONTLOAD"
        '
        'ButtonALLOFF
        '
        Me.ButtonALLOFF.Location = New System.Drawing.Point(706, 8)
        Me.ButtonALLOFF.Name = "ButtonALLOFF"
        Me.ButtonALLOFF.Size = New System.Drawing.Size(75, 23)
        Me.ButtonALLOFF.TabIndex = 1
        Me.ButtonALLOFF.Text = "ALL OFF"
        Me.ButtonALLOFF.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxGREENTR, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxGREENPY, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxGREENDR, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxYELLOWDR, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxGREENTY, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxYELLOWTY, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxYELLOWTR, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL2PG, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL1CG, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL1PR, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL1CR, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL1PG, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL1DR, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL2PR, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL2CR, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL2CG, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL2DR, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL3PR, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL3CR, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL3PG, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL3CG, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL3DR, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxREDPR, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxREDTR, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxREDPY, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxREDTY, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxREDDR, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxYELLOWPR, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxYELLOWPY, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxBEEPPR, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxBEEPPY, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxBEEPTR, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxGREENPR, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxBEEPTY, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxBEEPDR, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL1DNR, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL2DNR, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxRL3DNR, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxBEEPDNR, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxREDDNR, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxYELLOWDNR, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxGREENDNR, 6, 7)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(5)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 9
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(780, 434)
        Me.TableLayoutPanel1.TabIndex = 0
        Me.TableLayoutPanel1.Tag = "DONTLOAD"
        '
        'CheckBoxGREENTR
        '
        Me.CheckBoxGREENTR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxGREENTR.AutoSize = True
        Me.CheckBoxGREENTR.Location = New System.Drawing.Point(173, 136)
        Me.CheckBoxGREENTR.Name = "CheckBoxGREENTR"
        Me.CheckBoxGREENTR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxGREENTR.TabIndex = 57
        Me.CheckBoxGREENTR.Tag = "DONTLOAD"
        Me.CheckBoxGREENTR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxGREENTR.UseVisualStyleBackColor = True
        '
        'CheckBoxGREENPY
        '
        Me.CheckBoxGREENPY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxGREENPY.AutoSize = True
        Me.CheckBoxGREENPY.Location = New System.Drawing.Point(250, 136)
        Me.CheckBoxGREENPY.Name = "CheckBoxGREENPY"
        Me.CheckBoxGREENPY.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxGREENPY.TabIndex = 58
        Me.CheckBoxGREENPY.Tag = "DONTLOAD"
        Me.CheckBoxGREENPY.UseVisualStyleBackColor = True
        '
        'CheckBoxGREENDR
        '
        Me.CheckBoxGREENDR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxGREENDR.AutoSize = True
        Me.CheckBoxGREENDR.Location = New System.Drawing.Point(413, 136)
        Me.CheckBoxGREENDR.Name = "CheckBoxGREENDR"
        Me.CheckBoxGREENDR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxGREENDR.TabIndex = 51
        Me.CheckBoxGREENDR.Tag = "DONTLOAD"
        Me.CheckBoxGREENDR.UseVisualStyleBackColor = True
        '
        'CheckBoxYELLOWDR
        '
        Me.CheckBoxYELLOWDR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxYELLOWDR.AutoSize = True
        Me.CheckBoxYELLOWDR.Location = New System.Drawing.Point(413, 116)
        Me.CheckBoxYELLOWDR.Name = "CheckBoxYELLOWDR"
        Me.CheckBoxYELLOWDR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxYELLOWDR.TabIndex = 51
        Me.CheckBoxYELLOWDR.Tag = "DONTLOAD"
        Me.CheckBoxYELLOWDR.UseVisualStyleBackColor = True
        '
        'CheckBoxGREENTY
        '
        Me.CheckBoxGREENTY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxGREENTY.AutoSize = True
        Me.CheckBoxGREENTY.Location = New System.Drawing.Point(334, 136)
        Me.CheckBoxGREENTY.Name = "CheckBoxGREENTY"
        Me.CheckBoxGREENTY.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxGREENTY.TabIndex = 50
        Me.CheckBoxGREENTY.Tag = "DONTLOAD"
        Me.CheckBoxGREENTY.UseVisualStyleBackColor = True
        '
        'CheckBoxYELLOWTY
        '
        Me.CheckBoxYELLOWTY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxYELLOWTY.AutoSize = True
        Me.CheckBoxYELLOWTY.Location = New System.Drawing.Point(334, 116)
        Me.CheckBoxYELLOWTY.Name = "CheckBoxYELLOWTY"
        Me.CheckBoxYELLOWTY.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxYELLOWTY.TabIndex = 50
        Me.CheckBoxYELLOWTY.Tag = "DONTLOAD"
        Me.CheckBoxYELLOWTY.UseVisualStyleBackColor = True
        '
        'CheckBoxYELLOWTR
        '
        Me.CheckBoxYELLOWTR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxYELLOWTR.AutoSize = True
        Me.CheckBoxYELLOWTR.Location = New System.Drawing.Point(173, 116)
        Me.CheckBoxYELLOWTR.Name = "CheckBoxYELLOWTR"
        Me.CheckBoxYELLOWTR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxYELLOWTR.TabIndex = 56
        Me.CheckBoxYELLOWTR.Tag = "DONTLOAD"
        Me.CheckBoxYELLOWTR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxYELLOWTR.UseVisualStyleBackColor = True
        '
        'CheckBoxRL2PG
        '
        Me.CheckBoxRL2PG.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL2PG.AutoSize = True
        Me.CheckBoxRL2PG.Location = New System.Drawing.Point(250, 36)
        Me.CheckBoxRL2PG.Name = "CheckBoxRL2PG"
        Me.CheckBoxRL2PG.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL2PG.TabIndex = 24
        Me.CheckBoxRL2PG.Tag = "DONTLOAD"
        Me.CheckBoxRL2PG.UseVisualStyleBackColor = True
        '
        'CheckBoxRL1CG
        '
        Me.CheckBoxRL1CG.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL1CG.AutoSize = True
        Me.CheckBoxRL1CG.Location = New System.Drawing.Point(334, 16)
        Me.CheckBoxRL1CG.Name = "CheckBoxRL1CG"
        Me.CheckBoxRL1CG.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL1CG.TabIndex = 3
        Me.CheckBoxRL1CG.Tag = "DONTLOAD"
        Me.CheckBoxRL1CG.UseVisualStyleBackColor = True
        '
        'CheckBoxRL1PR
        '
        Me.CheckBoxRL1PR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL1PR.AutoSize = True
        Me.CheckBoxRL1PR.Location = New System.Drawing.Point(103, 16)
        Me.CheckBoxRL1PR.Name = "CheckBoxRL1PR"
        Me.CheckBoxRL1PR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL1PR.TabIndex = 0
        Me.CheckBoxRL1PR.Tag = "DONTLOAD"
        Me.CheckBoxRL1PR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxRL1PR.UseVisualStyleBackColor = True
        '
        'CheckBoxRL1CR
        '
        Me.CheckBoxRL1CR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL1CR.AutoSize = True
        Me.CheckBoxRL1CR.Location = New System.Drawing.Point(173, 16)
        Me.CheckBoxRL1CR.Name = "CheckBoxRL1CR"
        Me.CheckBoxRL1CR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL1CR.TabIndex = 1
        Me.CheckBoxRL1CR.Tag = "DONTLOAD"
        Me.CheckBoxRL1CR.UseVisualStyleBackColor = True
        '
        'CheckBoxRL1PG
        '
        Me.CheckBoxRL1PG.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL1PG.AutoSize = True
        Me.CheckBoxRL1PG.Location = New System.Drawing.Point(250, 16)
        Me.CheckBoxRL1PG.Name = "CheckBoxRL1PG"
        Me.CheckBoxRL1PG.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL1PG.TabIndex = 2
        Me.CheckBoxRL1PG.Tag = "DONTLOAD"
        Me.CheckBoxRL1PG.UseVisualStyleBackColor = True
        '
        'CheckBoxRL1DR
        '
        Me.CheckBoxRL1DR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL1DR.AutoSize = True
        Me.CheckBoxRL1DR.Location = New System.Drawing.Point(413, 16)
        Me.CheckBoxRL1DR.Name = "CheckBoxRL1DR"
        Me.CheckBoxRL1DR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL1DR.TabIndex = 4
        Me.CheckBoxRL1DR.Tag = "DONTLOAD"
        Me.CheckBoxRL1DR.UseVisualStyleBackColor = True
        '
        'CheckBoxRL2PR
        '
        Me.CheckBoxRL2PR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL2PR.AutoSize = True
        Me.CheckBoxRL2PR.Location = New System.Drawing.Point(103, 36)
        Me.CheckBoxRL2PR.Name = "CheckBoxRL2PR"
        Me.CheckBoxRL2PR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL2PR.TabIndex = 5
        Me.CheckBoxRL2PR.Tag = "DONTLOAD"
        Me.CheckBoxRL2PR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxRL2PR.UseVisualStyleBackColor = True
        '
        'CheckBoxRL2CR
        '
        Me.CheckBoxRL2CR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL2CR.AutoSize = True
        Me.CheckBoxRL2CR.Location = New System.Drawing.Point(173, 36)
        Me.CheckBoxRL2CR.Name = "CheckBoxRL2CR"
        Me.CheckBoxRL2CR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL2CR.TabIndex = 6
        Me.CheckBoxRL2CR.Tag = "DONTLOAD"
        Me.CheckBoxRL2CR.UseVisualStyleBackColor = True
        '
        'CheckBoxRL2CG
        '
        Me.CheckBoxRL2CG.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL2CG.AutoSize = True
        Me.CheckBoxRL2CG.Location = New System.Drawing.Point(334, 36)
        Me.CheckBoxRL2CG.Name = "CheckBoxRL2CG"
        Me.CheckBoxRL2CG.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL2CG.TabIndex = 25
        Me.CheckBoxRL2CG.Tag = "DONTLOAD"
        Me.CheckBoxRL2CG.UseVisualStyleBackColor = True
        '
        'CheckBoxRL2DR
        '
        Me.CheckBoxRL2DR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL2DR.AutoSize = True
        Me.CheckBoxRL2DR.Location = New System.Drawing.Point(413, 36)
        Me.CheckBoxRL2DR.Name = "CheckBoxRL2DR"
        Me.CheckBoxRL2DR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL2DR.TabIndex = 26
        Me.CheckBoxRL2DR.Tag = "DONTLOAD"
        Me.CheckBoxRL2DR.UseVisualStyleBackColor = True
        '
        'CheckBoxRL3PR
        '
        Me.CheckBoxRL3PR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL3PR.AutoSize = True
        Me.CheckBoxRL3PR.Location = New System.Drawing.Point(103, 56)
        Me.CheckBoxRL3PR.Name = "CheckBoxRL3PR"
        Me.CheckBoxRL3PR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL3PR.TabIndex = 27
        Me.CheckBoxRL3PR.Tag = "DONTLOAD"
        Me.CheckBoxRL3PR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxRL3PR.UseVisualStyleBackColor = True
        '
        'CheckBoxRL3CR
        '
        Me.CheckBoxRL3CR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL3CR.AutoSize = True
        Me.CheckBoxRL3CR.Location = New System.Drawing.Point(173, 56)
        Me.CheckBoxRL3CR.Name = "CheckBoxRL3CR"
        Me.CheckBoxRL3CR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL3CR.TabIndex = 28
        Me.CheckBoxRL3CR.Tag = "DONTLOAD"
        Me.CheckBoxRL3CR.UseVisualStyleBackColor = True
        '
        'CheckBoxRL3PG
        '
        Me.CheckBoxRL3PG.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL3PG.AutoSize = True
        Me.CheckBoxRL3PG.Location = New System.Drawing.Point(250, 56)
        Me.CheckBoxRL3PG.Name = "CheckBoxRL3PG"
        Me.CheckBoxRL3PG.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL3PG.TabIndex = 29
        Me.CheckBoxRL3PG.Tag = "DONTLOAD"
        Me.CheckBoxRL3PG.UseVisualStyleBackColor = True
        '
        'CheckBoxRL3CG
        '
        Me.CheckBoxRL3CG.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL3CG.AutoSize = True
        Me.CheckBoxRL3CG.Location = New System.Drawing.Point(334, 56)
        Me.CheckBoxRL3CG.Name = "CheckBoxRL3CG"
        Me.CheckBoxRL3CG.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL3CG.TabIndex = 30
        Me.CheckBoxRL3CG.Tag = "DONTLOAD"
        Me.CheckBoxRL3CG.UseVisualStyleBackColor = True
        '
        'CheckBoxRL3DR
        '
        Me.CheckBoxRL3DR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL3DR.AutoSize = True
        Me.CheckBoxRL3DR.Location = New System.Drawing.Point(413, 56)
        Me.CheckBoxRL3DR.Name = "CheckBoxRL3DR"
        Me.CheckBoxRL3DR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL3DR.TabIndex = 31
        Me.CheckBoxRL3DR.Tag = "DONTLOAD"
        Me.CheckBoxRL3DR.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) Or System.Windows.Forms.AnchorStyles.Top) Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(381, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Tag = "TAG639"
        Me.Label2.Text = "Driver acquired"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) Or System.Windows.Forms.AnchorStyles.Top) Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(308, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 13)
        Me.Label7.TabIndex = 33
        Me.Label7.Tag = "TAG638"
        Me.Label7.Text = "Truck yellow"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) Or System.Windows.Forms.AnchorStyles.Top) Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(213, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 13)
        Me.Label8.TabIndex = 34
        Me.Label8.Tag = "TAG637"
        Me.Label8.Text = "Pedestrian yellow"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) Or System.Windows.Forms.AnchorStyles.Top) Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(154, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 13)
        Me.Label9.TabIndex = 35
        Me.Label9.Tag = "TAG636"
        Me.Label9.Text = "Truck red"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) Or System.Windows.Forms.AnchorStyles.Top) Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(73, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 13)
        Me.Label10.TabIndex = 36
        Me.Label10.Tag = "TAG635"
        Me.Label10.Text = "Pedestrian red"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) Or System.Windows.Forms.AnchorStyles.Top) Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 13)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 20)
        Me.Label11.TabIndex = 37
        Me.Label11.Tag = "TAG640"
        Me.Label11.Text = "Relè 1"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) Or System.Windows.Forms.AnchorStyles.Top) Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(3, 33)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 20)
        Me.Label12.TabIndex = 38
        Me.Label12.Tag = "TAG641"
        Me.Label12.Text = "Relè 2"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) Or System.Windows.Forms.AnchorStyles.Top) Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(3, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 20)
        Me.Label13.TabIndex = 39
        Me.Label13.Tag = "TAG642"
        Me.Label13.Text = "Relè 3"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBoxREDPR
        '
        Me.CheckBoxREDPR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxREDPR.AutoSize = True
        Me.CheckBoxREDPR.Location = New System.Drawing.Point(103, 96)
        Me.CheckBoxREDPR.Name = "CheckBoxREDPR"
        Me.CheckBoxREDPR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxREDPR.TabIndex = 46
        Me.CheckBoxREDPR.Tag = "DONTLOAD"
        Me.CheckBoxREDPR.UseVisualStyleBackColor = True
        '
        'CheckBoxREDTR
        '
        Me.CheckBoxREDTR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxREDTR.AutoSize = True
        Me.CheckBoxREDTR.Location = New System.Drawing.Point(173, 96)
        Me.CheckBoxREDTR.Name = "CheckBoxREDTR"
        Me.CheckBoxREDTR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxREDTR.TabIndex = 47
        Me.CheckBoxREDTR.Tag = "DONTLOAD"
        Me.CheckBoxREDTR.UseVisualStyleBackColor = True
        '
        'CheckBoxREDPY
        '
        Me.CheckBoxREDPY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxREDPY.AutoSize = True
        Me.CheckBoxREDPY.Location = New System.Drawing.Point(250, 96)
        Me.CheckBoxREDPY.Name = "CheckBoxREDPY"
        Me.CheckBoxREDPY.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxREDPY.TabIndex = 48
        Me.CheckBoxREDPY.Tag = "DONTLOAD"
        Me.CheckBoxREDPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxREDPY.UseVisualStyleBackColor = True
        '
        'CheckBoxREDTY
        '
        Me.CheckBoxREDTY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxREDTY.AutoSize = True
        Me.CheckBoxREDTY.Location = New System.Drawing.Point(334, 96)
        Me.CheckBoxREDTY.Name = "CheckBoxREDTY"
        Me.CheckBoxREDTY.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxREDTY.TabIndex = 49
        Me.CheckBoxREDTY.Tag = "DONTLOAD"
        Me.CheckBoxREDTY.UseVisualStyleBackColor = True
        '
        'CheckBoxREDDR
        '
        Me.CheckBoxREDDR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxREDDR.AutoSize = True
        Me.CheckBoxREDDR.Location = New System.Drawing.Point(413, 96)
        Me.CheckBoxREDDR.Name = "CheckBoxREDDR"
        Me.CheckBoxREDDR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxREDDR.TabIndex = 50
        Me.CheckBoxREDDR.Tag = "DONTLOAD"
        Me.CheckBoxREDDR.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Location = New System.Drawing.Point(3, 93)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 20)
        Me.Label14.TabIndex = 51
        Me.Label14.Tag = "TAG652"
        Me.Label14.Text = "Red Light"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Location = New System.Drawing.Point(3, 113)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 20)
        Me.Label15.TabIndex = 52
        Me.Label15.Tag = "TAG653"
        Me.Label15.Text = "Yellow Light"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Location = New System.Drawing.Point(3, 133)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 20)
        Me.Label16.TabIndex = 53
        Me.Label16.Tag = "TAG654"
        Me.Label16.Text = "Green Light"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBoxYELLOWPR
        '
        Me.CheckBoxYELLOWPR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxYELLOWPR.AutoSize = True
        Me.CheckBoxYELLOWPR.Location = New System.Drawing.Point(103, 116)
        Me.CheckBoxYELLOWPR.Name = "CheckBoxYELLOWPR"
        Me.CheckBoxYELLOWPR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxYELLOWPR.TabIndex = 55
        Me.CheckBoxYELLOWPR.Tag = "DONTLOAD"
        Me.CheckBoxYELLOWPR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxYELLOWPR.UseVisualStyleBackColor = True
        '
        'CheckBoxYELLOWPY
        '
        Me.CheckBoxYELLOWPY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxYELLOWPY.AutoSize = True
        Me.CheckBoxYELLOWPY.Location = New System.Drawing.Point(250, 116)
        Me.CheckBoxYELLOWPY.Name = "CheckBoxYELLOWPY"
        Me.CheckBoxYELLOWPY.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxYELLOWPY.TabIndex = 57
        Me.CheckBoxYELLOWPY.Tag = "DONTLOAD"
        Me.CheckBoxYELLOWPY.UseVisualStyleBackColor = True
        '
        'CheckBoxBEEPPR
        '
        Me.CheckBoxBEEPPR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxBEEPPR.AutoSize = True
        Me.CheckBoxBEEPPR.Location = New System.Drawing.Point(103, 76)
        Me.CheckBoxBEEPPR.Name = "CheckBoxBEEPPR"
        Me.CheckBoxBEEPPR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxBEEPPR.TabIndex = 43
        Me.CheckBoxBEEPPR.Tag = "DONTLOAD"
        Me.CheckBoxBEEPPR.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) Or System.Windows.Forms.AnchorStyles.Top) Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(3, 73)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 20)
        Me.Label17.TabIndex = 40
        Me.Label17.Tag = "TAG643"
        Me.Label17.Text = "Buzzer"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBoxBEEPPY
        '
        Me.CheckBoxBEEPPY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxBEEPPY.AutoSize = True
        Me.CheckBoxBEEPPY.Location = New System.Drawing.Point(250, 76)
        Me.CheckBoxBEEPPY.Name = "CheckBoxBEEPPY"
        Me.CheckBoxBEEPPY.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxBEEPPY.TabIndex = 41
        Me.CheckBoxBEEPPY.Tag = "DONTLOAD"
        Me.CheckBoxBEEPPY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxBEEPPY.UseVisualStyleBackColor = True
        '
        'CheckBoxBEEPTR
        '
        Me.CheckBoxBEEPTR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxBEEPTR.AutoSize = True
        Me.CheckBoxBEEPTR.Location = New System.Drawing.Point(173, 76)
        Me.CheckBoxBEEPTR.Name = "CheckBoxBEEPTR"
        Me.CheckBoxBEEPTR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxBEEPTR.TabIndex = 45
        Me.CheckBoxBEEPTR.Tag = "DONTLOAD"
        Me.CheckBoxBEEPTR.UseVisualStyleBackColor = True
        '
        'CheckBoxGREENPR
        '
        Me.CheckBoxGREENPR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxGREENPR.AutoSize = True
        Me.CheckBoxGREENPR.Location = New System.Drawing.Point(103, 136)
        Me.CheckBoxGREENPR.Name = "CheckBoxGREENPR"
        Me.CheckBoxGREENPR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxGREENPR.TabIndex = 60
        Me.CheckBoxGREENPR.Tag = "DONTLOAD"
        Me.CheckBoxGREENPR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxGREENPR.UseVisualStyleBackColor = True
        '
        'CheckBoxBEEPTY
        '
        Me.CheckBoxBEEPTY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxBEEPTY.AutoSize = True
        Me.CheckBoxBEEPTY.Location = New System.Drawing.Point(334, 76)
        Me.CheckBoxBEEPTY.Name = "CheckBoxBEEPTY"
        Me.CheckBoxBEEPTY.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxBEEPTY.TabIndex = 44
        Me.CheckBoxBEEPTY.Tag = "DONTLOAD"
        Me.CheckBoxBEEPTY.UseVisualStyleBackColor = True
        '
        'CheckBoxBEEPDR
        '
        Me.CheckBoxBEEPDR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxBEEPDR.AutoSize = True
        Me.CheckBoxBEEPDR.Location = New System.Drawing.Point(413, 76)
        Me.CheckBoxBEEPDR.Name = "CheckBoxBEEPDR"
        Me.CheckBoxBEEPDR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxBEEPDR.TabIndex = 42
        Me.CheckBoxBEEPDR.Tag = "DONTLOAD"
        Me.CheckBoxBEEPDR.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) Or System.Windows.Forms.AnchorStyles.Top) Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(466, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 13)
        Me.Label1.TabIndex = 61
        Me.Label1.Tag = "TAG639"
        Me.Label1.Text = "Driver detect but not acquired"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBoxRL1DNR
        '
        Me.CheckBoxRL1DNR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL1DNR.AutoSize = True
        Me.CheckBoxRL1DNR.Location = New System.Drawing.Point(532, 16)
        Me.CheckBoxRL1DNR.Name = "CheckBoxRL1DNR"
        Me.CheckBoxRL1DNR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL1DNR.TabIndex = 62
        Me.CheckBoxRL1DNR.Tag = "DONTLOAD"
        Me.CheckBoxRL1DNR.UseVisualStyleBackColor = True
        '
        'CheckBoxRL2DNR
        '
        Me.CheckBoxRL2DNR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL2DNR.AutoSize = True
        Me.CheckBoxRL2DNR.Location = New System.Drawing.Point(532, 36)
        Me.CheckBoxRL2DNR.Name = "CheckBoxRL2DNR"
        Me.CheckBoxRL2DNR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL2DNR.TabIndex = 63
        Me.CheckBoxRL2DNR.Tag = "DONTLOAD"
        Me.CheckBoxRL2DNR.UseVisualStyleBackColor = True
        '
        'CheckBoxRL3DNR
        '
        Me.CheckBoxRL3DNR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL3DNR.AutoSize = True
        Me.CheckBoxRL3DNR.Location = New System.Drawing.Point(532, 56)
        Me.CheckBoxRL3DNR.Name = "CheckBoxRL3DNR"
        Me.CheckBoxRL3DNR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL3DNR.TabIndex = 64
        Me.CheckBoxRL3DNR.Tag = "DONTLOAD"
        Me.CheckBoxRL3DNR.UseVisualStyleBackColor = True
        '
        'CheckBoxBEEPDNR
        '
        Me.CheckBoxBEEPDNR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxBEEPDNR.AutoSize = True
        Me.CheckBoxBEEPDNR.Location = New System.Drawing.Point(532, 76)
        Me.CheckBoxBEEPDNR.Name = "CheckBoxBEEPDNR"
        Me.CheckBoxBEEPDNR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxBEEPDNR.TabIndex = 65
        Me.CheckBoxBEEPDNR.Tag = "DONTLOAD"
        Me.CheckBoxBEEPDNR.UseVisualStyleBackColor = True
        '
        'CheckBoxREDDNR
        '
        Me.CheckBoxREDDNR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxREDDNR.AutoSize = True
        Me.CheckBoxREDDNR.Location = New System.Drawing.Point(532, 96)
        Me.CheckBoxREDDNR.Name = "CheckBoxREDDNR"
        Me.CheckBoxREDDNR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxREDDNR.TabIndex = 66
        Me.CheckBoxREDDNR.Tag = "DONTLOAD"
        Me.CheckBoxREDDNR.UseVisualStyleBackColor = True
        '
        'CheckBoxYELLOWDNR
        '
        Me.CheckBoxYELLOWDNR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxYELLOWDNR.AutoSize = True
        Me.CheckBoxYELLOWDNR.Location = New System.Drawing.Point(532, 116)
        Me.CheckBoxYELLOWDNR.Name = "CheckBoxYELLOWDNR"
        Me.CheckBoxYELLOWDNR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxYELLOWDNR.TabIndex = 67
        Me.CheckBoxYELLOWDNR.Tag = "DONTLOAD"
        Me.CheckBoxYELLOWDNR.UseVisualStyleBackColor = True
        '
        'CheckBoxGREENDNR
        '
        Me.CheckBoxGREENDNR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxGREENDNR.AutoSize = True
        Me.CheckBoxGREENDNR.Location = New System.Drawing.Point(532, 136)
        Me.CheckBoxGREENDNR.Name = "CheckBoxGREENDNR"
        Me.CheckBoxGREENDNR.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxGREENDNR.TabIndex = 68
        Me.CheckBoxGREENDNR.Tag = "DONTLOAD"
        Me.CheckBoxGREENDNR.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(3, 456)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(786, 60)
        Me.Panel3.TabIndex = 69
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.RL3NC)
        Me.Panel6.Controls.Add(Me.RL3NO)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(392, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(196, 60)
        Me.Panel6.TabIndex = 2
        '
        'RL3NC
        '
        Me.RL3NC.AutoSize = True
        Me.RL3NC.Dock = System.Windows.Forms.DockStyle.Top
        Me.RL3NC.Location = New System.Drawing.Point(0, 17)
        Me.RL3NC.Name = "RL3NC"
        Me.RL3NC.Size = New System.Drawing.Size(196, 17)
        Me.RL3NC.TabIndex = 1
        Me.RL3NC.TabStop = True
        Me.RL3NC.Text = "Relay 3 Normally Closed"
        Me.RL3NC.UseVisualStyleBackColor = True
        '
        'RL3NO
        '
        Me.RL3NO.AutoSize = True
        Me.RL3NO.Dock = System.Windows.Forms.DockStyle.Top
        Me.RL3NO.Location = New System.Drawing.Point(0, 0)
        Me.RL3NO.Name = "RL3NO"
        Me.RL3NO.Size = New System.Drawing.Size(196, 17)
        Me.RL3NO.TabIndex = 0
        Me.RL3NO.TabStop = True
        Me.RL3NO.Text = "Relay 3 Normally Open"
        Me.RL3NO.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.RL2NC)
        Me.Panel5.Controls.Add(Me.RL2NO)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(196, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(196, 60)
        Me.Panel5.TabIndex = 1
        '
        'RL2NC
        '
        Me.RL2NC.AutoSize = True
        Me.RL2NC.Dock = System.Windows.Forms.DockStyle.Top
        Me.RL2NC.Location = New System.Drawing.Point(0, 17)
        Me.RL2NC.Name = "RL2NC"
        Me.RL2NC.Size = New System.Drawing.Size(196, 17)
        Me.RL2NC.TabIndex = 1
        Me.RL2NC.TabStop = True
        Me.RL2NC.Text = "Relay 2 Normally Closed"
        Me.RL2NC.UseVisualStyleBackColor = True
        '
        'RL2NO
        '
        Me.RL2NO.AutoSize = True
        Me.RL2NO.Dock = System.Windows.Forms.DockStyle.Top
        Me.RL2NO.Location = New System.Drawing.Point(0, 0)
        Me.RL2NO.Name = "RL2NO"
        Me.RL2NO.Size = New System.Drawing.Size(196, 17)
        Me.RL2NO.TabIndex = 0
        Me.RL2NO.TabStop = True
        Me.RL2NO.Text = "Relay 2 Normally Open"
        Me.RL2NO.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.RL1NC)
        Me.Panel4.Controls.Add(Me.RL1NO)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(196, 60)
        Me.Panel4.TabIndex = 0
        '
        'RL1NC
        '
        Me.RL1NC.AutoSize = True
        Me.RL1NC.Dock = System.Windows.Forms.DockStyle.Top
        Me.RL1NC.Location = New System.Drawing.Point(0, 17)
        Me.RL1NC.Name = "RL1NC"
        Me.RL1NC.Size = New System.Drawing.Size(196, 17)
        Me.RL1NC.TabIndex = 1
        Me.RL1NC.TabStop = True
        Me.RL1NC.Text = "Relay 1 Normally Closed"
        Me.RL1NC.UseVisualStyleBackColor = True
        '
        'RL1NO
        '
        Me.RL1NO.AutoSize = True
        Me.RL1NO.Dock = System.Windows.Forms.DockStyle.Top
        Me.RL1NO.Location = New System.Drawing.Point(0, 0)
        Me.RL1NO.Name = "RL1NO"
        Me.RL1NO.Size = New System.Drawing.Size(196, 17)
        Me.RL1NO.TabIndex = 0
        Me.RL1NO.TabStop = True
        Me.RL1NO.Text = "Relay 1 Normally Open"
        Me.RL1NO.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 545)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 38)
        Me.Panel1.TabIndex = 130
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button1.Location = New System.Drawing.Point(650, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 38)
        Me.Button1.TabIndex = 127
        Me.Button1.Text = "Read"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button2.Location = New System.Drawing.Point(725, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 38)
        Me.Button2.TabIndex = 128
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ButtonAtCommand)
        Me.Panel2.Controls.Add(Me.LabelInfo)
        Me.Panel2.Controls.Add(Me.BtnConnetti)
        Me.Panel2.Controls.Add(Me.BtnDisconnetti)
        Me.Panel2.Controls.Add(Me.PanelConnectionStatus)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(800, 64)
        Me.Panel2.TabIndex = 128
        '
        'ButtonAtCommand
        '
        Me.ButtonAtCommand.Location = New System.Drawing.Point(743, 13)
        Me.ButtonAtCommand.Name = "ButtonAtCommand"
        Me.ButtonAtCommand.Size = New System.Drawing.Size(31, 23)
        Me.ButtonAtCommand.TabIndex = 127
        Me.ButtonAtCommand.Text = "AT"
        Me.ButtonAtCommand.UseVisualStyleBackColor = True
        '
        'LabelInfo
        '
        Me.LabelInfo.AutoSize = True
        Me.LabelInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelInfo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelInfo.Location = New System.Drawing.Point(218, 35)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(0, 13)
        Me.LabelInfo.TabIndex = 126
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 647)
        Me.Controls.Add(Me.PanelConf)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Anticollision"
        Me.PanelConnectionStatus.ResumeLayout(False)
        Me.PanelConnectionStatus.PerformLayout()
        Me.PanelConf.ResumeLayout(False)
        Me.TabControlIO.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.PanelUWB.ResumeLayout(False)
        Me.PanelUWB.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBoxSemaphore.ResumeLayout(False)
        Me.GroupBoxSemaphore.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
