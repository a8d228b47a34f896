<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Warning
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel_WarningMode = New System.Windows.Forms.Panel()
        Me.Label_WarningTime = New System.Windows.Forms.Label
        Me.NumericUpDown_WarningTime = New System.Windows.Forms.NumericUpDown
        Me.Panel_Spec = New System.Windows.Forms.Panel()
        Me.Label_Spec = New System.Windows.Forms.Label()
        Me.TextBox_SpecX = New System.Windows.Forms.TextBox()
        Me.Label_PosX = New System.Windows.Forms.Label()
        Me.Label_PosY = New System.Windows.Forms.Label()
        Me.TextBox_SpecWidth = New System.Windows.Forms.TextBox()
        Me.TextBox_SpecY = New System.Windows.Forms.TextBox()
        Me.Label_Height = New System.Windows.Forms.Label()
        Me.TextBox_SpecHeight = New System.Windows.Forms.TextBox()
        Me.Label_Width = New System.Windows.Forms.Label()
        Me.Label_WarningText = New System.Windows.Forms.Label()
        Me.TextBox_WarningText = New System.Windows.Forms.TextBox()
        Me.RadioButton_WarningMode1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_WarningMode0 = New System.Windows.Forms.RadioButton()
        Me.Label_DisplayMode = New System.Windows.Forms.Label()
        Me.CheckBox_WarningActive = New System.Windows.Forms.CheckBox()
        Me.Label_Test = New System.Windows.Forms.Label()
        Me.Panel_BG = New System.Windows.Forms.Panel()
        Me.Label_BG_B = New System.Windows.Forms.Label()
        Me.Label_BG_G = New System.Windows.Forms.Label()
        Me.Label_BG_R = New System.Windows.Forms.Label()
        Me.TextBox_BG_G = New System.Windows.Forms.TextBox()
        Me.TextBox_BG_B = New System.Windows.Forms.TextBox()
        Me.Label_Background = New System.Windows.Forms.Label()
        Me.TextBox_BG_R = New System.Windows.Forms.TextBox()
        Me.TrackBar_BG_B = New System.Windows.Forms.TrackBar()
        Me.TrackBar_BG_G = New System.Windows.Forms.TrackBar()
        Me.TrackBar_BG_R = New System.Windows.Forms.TrackBar()
        Me.Panel_FG = New System.Windows.Forms.Panel()
        Me.Label_FG_B = New System.Windows.Forms.Label()
        Me.Label_FG_G = New System.Windows.Forms.Label()
        Me.Label_FG_R = New System.Windows.Forms.Label()
        Me.TextBox_FG_G = New System.Windows.Forms.TextBox()
        Me.TextBox_FG_B = New System.Windows.Forms.TextBox()
        Me.Label_Foreground = New System.Windows.Forms.Label()
        Me.TextBox_FG_R = New System.Windows.Forms.TextBox()
        Me.TrackBar_FG_B = New System.Windows.Forms.TrackBar()
        Me.TrackBar_FG_G = New System.Windows.Forms.TrackBar()
        Me.TrackBar_FG_R = New System.Windows.Forms.TrackBar()
        Me.Button_OK = New System.Windows.Forms.Button()
        Me.Panel_WarningMode.SuspendLayout()
        Me.Panel_Spec.SuspendLayout()
        Me.Panel_BG.SuspendLayout()
        Me.Panel_FG.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_WarningMode
        '
        Me.Panel_WarningMode.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_WarningMode.Controls.Add(Me.Label_WarningTime)
        Me.Panel_WarningMode.Controls.Add(Me.NumericUpDown_WarningTime)
        Me.Panel_WarningMode.Controls.Add(Me.Panel_Spec)
        Me.Panel_WarningMode.Controls.Add(Me.Label_WarningText)
        Me.Panel_WarningMode.Controls.Add(Me.TextBox_WarningText)
        Me.Panel_WarningMode.Controls.Add(Me.RadioButton_WarningMode1)
        Me.Panel_WarningMode.Controls.Add(Me.RadioButton_WarningMode0)
        Me.Panel_WarningMode.Controls.Add(Me.Label_DisplayMode)
        Me.Panel_WarningMode.Enabled = False
        Me.Panel_WarningMode.Location = New System.Drawing.Point(3, 254)
        Me.Panel_WarningMode.Name = "Panel_WarningMode"
        Me.Panel_WarningMode.Size = New System.Drawing.Size(333, 175)
        '
        'Label_WarningTime
        '
        Me.Label_WarningTime.Enabled = False
        Me.Label_WarningTime.Location = New System.Drawing.Point(3, 72)
        Me.Label_WarningTime.Name = "Label_WarningTime"
        Me.Label_WarningTime.Size = New System.Drawing.Size(262, 23)
        Me.Label_WarningTime.Text = "Anzeigedauer Schaltfläche (Sekunden)"
        '
        'NumericUpDown_WarningTime
        '
        Me.NumericUpDown_WarningTime.Enabled = False
        Me.NumericUpDown_WarningTime.Location = New System.Drawing.Point(271, 71)
        Me.NumericUpDown_WarningTime.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_WarningTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_WarningTime.Name = "NumericUpDown_WarningTime"
        Me.NumericUpDown_WarningTime.Size = New System.Drawing.Size(59, 24)
        Me.NumericUpDown_WarningTime.TabIndex = 27
        Me.NumericUpDown_WarningTime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Panel_Spec
        '
        Me.Panel_Spec.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_Spec.Controls.Add(Me.Label_Spec)
        Me.Panel_Spec.Controls.Add(Me.TextBox_SpecX)
        Me.Panel_Spec.Controls.Add(Me.Label_PosX)
        Me.Panel_Spec.Controls.Add(Me.Label_PosY)
        Me.Panel_Spec.Controls.Add(Me.TextBox_SpecWidth)
        Me.Panel_Spec.Controls.Add(Me.TextBox_SpecY)
        Me.Panel_Spec.Controls.Add(Me.Label_Height)
        Me.Panel_Spec.Controls.Add(Me.TextBox_SpecHeight)
        Me.Panel_Spec.Controls.Add(Me.Label_Width)
        Me.Panel_Spec.Location = New System.Drawing.Point(0, 126)
        Me.Panel_Spec.Name = "Panel_Spec"
        Me.Panel_Spec.Size = New System.Drawing.Size(333, 46)
        '
        'Label_Spec
        '
        Me.Label_Spec.Location = New System.Drawing.Point(3, 0)
        Me.Label_Spec.Name = "Label_Spec"
        Me.Label_Spec.Size = New System.Drawing.Size(327, 20)
        Me.Label_Spec.Text = "Position/Grösse Schaltfläche:"
        '
        'TextBox_SpecX
        '
        Me.TextBox_SpecX.Location = New System.Drawing.Point(30, 20)
        Me.TextBox_SpecX.Name = "TextBox_SpecX"
        Me.TextBox_SpecX.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_SpecX.TabIndex = 6
        Me.TextBox_SpecX.Text = "10"
        '
        'Label_PosX
        '
        Me.Label_PosX.Location = New System.Drawing.Point(3, 21)
        Me.Label_PosX.Name = "Label_PosX"
        Me.Label_PosX.Size = New System.Drawing.Size(20, 20)
        Me.Label_PosX.Text = "X"
        Me.Label_PosX.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_PosY
        '
        Me.Label_PosY.Location = New System.Drawing.Point(66, 21)
        Me.Label_PosY.Name = "Label_PosY"
        Me.Label_PosY.Size = New System.Drawing.Size(20, 20)
        Me.Label_PosY.Text = "Y"
        Me.Label_PosY.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox_SpecWidth
        '
        Me.TextBox_SpecWidth.Location = New System.Drawing.Point(198, 20)
        Me.TextBox_SpecWidth.Name = "TextBox_SpecWidth"
        Me.TextBox_SpecWidth.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_SpecWidth.TabIndex = 11
        Me.TextBox_SpecWidth.Text = "60"
        '
        'TextBox_SpecY
        '
        Me.TextBox_SpecY.Location = New System.Drawing.Point(92, 20)
        Me.TextBox_SpecY.Name = "TextBox_SpecY"
        Me.TextBox_SpecY.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_SpecY.TabIndex = 17
        Me.TextBox_SpecY.Text = "10"
        '
        'Label_Height
        '
        Me.Label_Height.Location = New System.Drawing.Point(229, 21)
        Me.Label_Height.Name = "Label_Height"
        Me.Label_Height.Size = New System.Drawing.Size(65, 20)
        Me.Label_Height.Text = "Höhe"
        Me.Label_Height.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox_SpecHeight
        '
        Me.TextBox_SpecHeight.Location = New System.Drawing.Point(300, 20)
        Me.TextBox_SpecHeight.Name = "TextBox_SpecHeight"
        Me.TextBox_SpecHeight.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_SpecHeight.TabIndex = 14
        Me.TextBox_SpecHeight.Text = "40"
        '
        'Label_Width
        '
        Me.Label_Width.Location = New System.Drawing.Point(127, 21)
        Me.Label_Width.Name = "Label_Width"
        Me.Label_Width.Size = New System.Drawing.Size(65, 20)
        Me.Label_Width.Text = "Breite"
        Me.Label_Width.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_WarningText
        '
        Me.Label_WarningText.Location = New System.Drawing.Point(3, 98)
        Me.Label_WarningText.Name = "Label_WarningText"
        Me.Label_WarningText.Size = New System.Drawing.Size(57, 20)
        Me.Label_WarningText.Text = "Text"
        '
        'TextBox_WarningText
        '
        Me.TextBox_WarningText.Location = New System.Drawing.Point(66, 98)
        Me.TextBox_WarningText.Name = "TextBox_WarningText"
        Me.TextBox_WarningText.Size = New System.Drawing.Size(264, 23)
        Me.TextBox_WarningText.TabIndex = 20
        Me.TextBox_WarningText.Text = "Warning!"
        '
        'RadioButton_WarningMode1
        '
        Me.RadioButton_WarningMode1.Location = New System.Drawing.Point(3, 49)
        Me.RadioButton_WarningMode1.Name = "RadioButton_WarningMode1"
        Me.RadioButton_WarningMode1.Size = New System.Drawing.Size(327, 20)
        Me.RadioButton_WarningMode1.TabIndex = 2
        Me.RadioButton_WarningMode1.Text = "Schaltfläche temporär anzeigen"
        '
        'RadioButton_WarningMode0
        '
        Me.RadioButton_WarningMode0.Checked = True
        Me.RadioButton_WarningMode0.Location = New System.Drawing.Point(3, 23)
        Me.RadioButton_WarningMode0.Name = "RadioButton_WarningMode0"
        Me.RadioButton_WarningMode0.Size = New System.Drawing.Size(327, 20)
        Me.RadioButton_WarningMode0.TabIndex = 1
        Me.RadioButton_WarningMode0.Text = "Schaltfläche immer anzeigen"
        '
        'Label_DisplayMode
        '
        Me.Label_DisplayMode.Location = New System.Drawing.Point(3, 0)
        Me.Label_DisplayMode.Name = "Label_DisplayMode"
        Me.Label_DisplayMode.Size = New System.Drawing.Size(327, 20)
        Me.Label_DisplayMode.Text = "Anzeigemodus Schaltfläche"
        '
        'CheckBox_WarningActive
        '
        Me.CheckBox_WarningActive.Location = New System.Drawing.Point(0, 2)
        Me.CheckBox_WarningActive.Name = "CheckBox_WarningActive"
        Me.CheckBox_WarningActive.Size = New System.Drawing.Size(333, 20)
        Me.CheckBox_WarningActive.TabIndex = 10
        Me.CheckBox_WarningActive.Text = "Warnungen aktivieren"
        '
        'Label_Test
        '
        Me.Label_Test.Enabled = False
        Me.Label_Test.Font = New System.Drawing.Font("Tahoma", 72.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Test.Location = New System.Drawing.Point(234, 24)
        Me.Label_Test.Name = "Label_Test"
        Me.Label_Test.Size = New System.Drawing.Size(102, 133)
        Me.Label_Test.Text = "A"
        Me.Label_Test.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel_BG
        '
        Me.Panel_BG.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_BG.Controls.Add(Me.Label_BG_B)
        Me.Panel_BG.Controls.Add(Me.Label_BG_G)
        Me.Panel_BG.Controls.Add(Me.Label_BG_R)
        Me.Panel_BG.Controls.Add(Me.TextBox_BG_G)
        Me.Panel_BG.Controls.Add(Me.TextBox_BG_B)
        Me.Panel_BG.Controls.Add(Me.Label_Background)
        Me.Panel_BG.Controls.Add(Me.TextBox_BG_R)
        Me.Panel_BG.Controls.Add(Me.TrackBar_BG_B)
        Me.Panel_BG.Controls.Add(Me.TrackBar_BG_G)
        Me.Panel_BG.Controls.Add(Me.TrackBar_BG_R)
        Me.Panel_BG.Enabled = False
        Me.Panel_BG.Location = New System.Drawing.Point(120, 24)
        Me.Panel_BG.Name = "Panel_BG"
        Me.Panel_BG.Size = New System.Drawing.Size(111, 227)
        '
        'Label_BG_B
        '
        Me.Label_BG_B.Location = New System.Drawing.Point(75, 207)
        Me.Label_BG_B.Name = "Label_BG_B"
        Me.Label_BG_B.Size = New System.Drawing.Size(30, 20)
        Me.Label_BG_B.Text = "B"
        Me.Label_BG_B.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_BG_G
        '
        Me.Label_BG_G.Location = New System.Drawing.Point(39, 207)
        Me.Label_BG_G.Name = "Label_BG_G"
        Me.Label_BG_G.Size = New System.Drawing.Size(30, 20)
        Me.Label_BG_G.Text = "G"
        Me.Label_BG_G.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_BG_R
        '
        Me.Label_BG_R.Location = New System.Drawing.Point(3, 207)
        Me.Label_BG_R.Name = "Label_BG_R"
        Me.Label_BG_R.Size = New System.Drawing.Size(30, 20)
        Me.Label_BG_R.Text = "R"
        Me.Label_BG_R.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_BG_G
        '
        Me.TextBox_BG_G.Location = New System.Drawing.Point(39, 41)
        Me.TextBox_BG_G.Name = "TextBox_BG_G"
        Me.TextBox_BG_G.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_BG_G.TabIndex = 6
        Me.TextBox_BG_G.Text = "128"
        '
        'TextBox_BG_B
        '
        Me.TextBox_BG_B.Location = New System.Drawing.Point(75, 41)
        Me.TextBox_BG_B.Name = "TextBox_BG_B"
        Me.TextBox_BG_B.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_BG_B.TabIndex = 5
        Me.TextBox_BG_B.Text = "128"
        '
        'Label_Background
        '
        Me.Label_Background.Location = New System.Drawing.Point(3, 0)
        Me.Label_Background.Name = "Label_Background"
        Me.Label_Background.Size = New System.Drawing.Size(105, 34)
        Me.Label_Background.Text = "Farbe Hintergrund"
        '
        'TextBox_BG_R
        '
        Me.TextBox_BG_R.Location = New System.Drawing.Point(3, 41)
        Me.TextBox_BG_R.Name = "TextBox_BG_R"
        Me.TextBox_BG_R.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_BG_R.TabIndex = 3
        Me.TextBox_BG_R.Text = "128"
        '
        'TrackBar_BG_B
        '
        Me.TrackBar_BG_B.Location = New System.Drawing.Point(75, 70)
        Me.TrackBar_BG_B.Maximum = 255
        Me.TrackBar_BG_B.Name = "TrackBar_BG_B"
        Me.TrackBar_BG_B.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_BG_B.Size = New System.Drawing.Size(30, 140)
        Me.TrackBar_BG_B.TabIndex = 2
        Me.TrackBar_BG_B.TickFrequency = 10
        Me.TrackBar_BG_B.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_BG_B.Value = 128
        '
        'TrackBar_BG_G
        '
        Me.TrackBar_BG_G.Location = New System.Drawing.Point(39, 70)
        Me.TrackBar_BG_G.Maximum = 255
        Me.TrackBar_BG_G.Name = "TrackBar_BG_G"
        Me.TrackBar_BG_G.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_BG_G.Size = New System.Drawing.Size(30, 140)
        Me.TrackBar_BG_G.TabIndex = 1
        Me.TrackBar_BG_G.TickFrequency = 10
        Me.TrackBar_BG_G.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_BG_G.Value = 128
        '
        'TrackBar_BG_R
        '
        Me.TrackBar_BG_R.Location = New System.Drawing.Point(3, 70)
        Me.TrackBar_BG_R.Maximum = 255
        Me.TrackBar_BG_R.Name = "TrackBar_BG_R"
        Me.TrackBar_BG_R.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_BG_R.Size = New System.Drawing.Size(30, 140)
        Me.TrackBar_BG_R.TabIndex = 0
        Me.TrackBar_BG_R.TickFrequency = 10
        Me.TrackBar_BG_R.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_BG_R.Value = 128
        '
        'Panel_FG
        '
        Me.Panel_FG.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_FG.Controls.Add(Me.Label_FG_B)
        Me.Panel_FG.Controls.Add(Me.Label_FG_G)
        Me.Panel_FG.Controls.Add(Me.Label_FG_R)
        Me.Panel_FG.Controls.Add(Me.TextBox_FG_G)
        Me.Panel_FG.Controls.Add(Me.TextBox_FG_B)
        Me.Panel_FG.Controls.Add(Me.Label_Foreground)
        Me.Panel_FG.Controls.Add(Me.TextBox_FG_R)
        Me.Panel_FG.Controls.Add(Me.TrackBar_FG_B)
        Me.Panel_FG.Controls.Add(Me.TrackBar_FG_G)
        Me.Panel_FG.Controls.Add(Me.TrackBar_FG_R)
        Me.Panel_FG.Enabled = False
        Me.Panel_FG.Location = New System.Drawing.Point(3, 24)
        Me.Panel_FG.Name = "Panel_FG"
        Me.Panel_FG.Size = New System.Drawing.Size(111, 227)
        '
        'Label_FG_B
        '
        Me.Label_FG_B.Location = New System.Drawing.Point(75, 207)
        Me.Label_FG_B.Name = "Label_FG_B"
        Me.Label_FG_B.Size = New System.Drawing.Size(30, 20)
        Me.Label_FG_B.Text = "B"
        Me.Label_FG_B.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_FG_G
        '
        Me.Label_FG_G.Location = New System.Drawing.Point(39, 207)
        Me.Label_FG_G.Name = "Label_FG_G"
        Me.Label_FG_G.Size = New System.Drawing.Size(30, 20)
        Me.Label_FG_G.Text = "G"
        Me.Label_FG_G.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_FG_R
        '
        Me.Label_FG_R.Location = New System.Drawing.Point(3, 207)
        Me.Label_FG_R.Name = "Label_FG_R"
        Me.Label_FG_R.Size = New System.Drawing.Size(30, 20)
        Me.Label_FG_R.Text = "R"
        Me.Label_FG_R.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_FG_G
        '
        Me.TextBox_FG_G.Location = New System.Drawing.Point(39, 41)
        Me.TextBox_FG_G.Name = "TextBox_FG_G"
        Me.TextBox_FG_G.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_FG_G.TabIndex = 6
        Me.TextBox_FG_G.Text = "128"
        '
        'TextBox_FG_B
        '
        Me.TextBox_FG_B.Location = New System.Drawing.Point(75, 41)
        Me.TextBox_FG_B.Name = "TextBox_FG_B"
        Me.TextBox_FG_B.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_FG_B.TabIndex = 5
        Me.TextBox_FG_B.Text = "128"
        '
        'Label_Foreground
        '
        Me.Label_Foreground.Location = New System.Drawing.Point(3, 0)
        Me.Label_Foreground.Name = "Label_Foreground"
        Me.Label_Foreground.Size = New System.Drawing.Size(105, 34)
        Me.Label_Foreground.Text = "Farbe Vordergrund"
        '
        'TextBox_FG_R
        '
        Me.TextBox_FG_R.Location = New System.Drawing.Point(3, 41)
        Me.TextBox_FG_R.Name = "TextBox_FG_R"
        Me.TextBox_FG_R.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_FG_R.TabIndex = 3
        Me.TextBox_FG_R.Text = "128"
        '
        'TrackBar_FG_B
        '
        Me.TrackBar_FG_B.Location = New System.Drawing.Point(75, 70)
        Me.TrackBar_FG_B.Maximum = 255
        Me.TrackBar_FG_B.Name = "TrackBar_FG_B"
        Me.TrackBar_FG_B.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_FG_B.Size = New System.Drawing.Size(30, 140)
        Me.TrackBar_FG_B.TabIndex = 2
        Me.TrackBar_FG_B.TickFrequency = 10
        Me.TrackBar_FG_B.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_FG_B.Value = 128
        '
        'TrackBar_FG_G
        '
        Me.TrackBar_FG_G.Location = New System.Drawing.Point(39, 70)
        Me.TrackBar_FG_G.Maximum = 255
        Me.TrackBar_FG_G.Name = "TrackBar_FG_G"
        Me.TrackBar_FG_G.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_FG_G.Size = New System.Drawing.Size(30, 140)
        Me.TrackBar_FG_G.TabIndex = 1
        Me.TrackBar_FG_G.TickFrequency = 10
        Me.TrackBar_FG_G.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_FG_G.Value = 128
        '
        'TrackBar_FG_R
        '
        Me.TrackBar_FG_R.Location = New System.Drawing.Point(3, 70)
        Me.TrackBar_FG_R.Maximum = 255
        Me.TrackBar_FG_R.Name = "TrackBar_FG_R"
        Me.TrackBar_FG_R.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_FG_R.Size = New System.Drawing.Size(30, 140)
        Me.TrackBar_FG_R.TabIndex = 0
        Me.TrackBar_FG_R.TickFrequency = 10
        Me.TrackBar_FG_R.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar_FG_R.Value = 128
        '
        'Button_OK
        '
        Me.Button_OK.Location = New System.Drawing.Point(263, 432)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(72, 20)
        Me.Button_OK.TabIndex = 14
        Me.Button_OK.Text = "OK"
        '
        'Form_Warning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(338, 455)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button_OK)
        Me.Controls.Add(Me.Panel_WarningMode)
        Me.Controls.Add(Me.CheckBox_WarningActive)
        Me.Controls.Add(Me.Label_Test)
        Me.Controls.Add(Me.Panel_BG)
        Me.Controls.Add(Me.Panel_FG)
        Me.Name = "Form_Warning"
        Me.Text = "Warnungen konfigurieren"
        Me.Panel_WarningMode.ResumeLayout(False)
        Me.Panel_Spec.ResumeLayout(False)
        Me.Panel_BG.ResumeLayout(False)
        Me.Panel_FG.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_WarningMode As System.Windows.Forms.Panel
    Friend WithEvents Panel_Spec As System.Windows.Forms.Panel
    Friend WithEvents Label_Spec As System.Windows.Forms.Label
    Friend WithEvents TextBox_SpecX As System.Windows.Forms.TextBox
    Friend WithEvents Label_PosX As System.Windows.Forms.Label
    Friend WithEvents Label_PosY As System.Windows.Forms.Label
    Friend WithEvents TextBox_SpecWidth As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SpecY As System.Windows.Forms.TextBox
    Friend WithEvents Label_Height As System.Windows.Forms.Label
    Friend WithEvents TextBox_SpecHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label_Width As System.Windows.Forms.Label
    Friend WithEvents Label_WarningText As System.Windows.Forms.Label
    Friend WithEvents TextBox_WarningText As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton_WarningMode1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_WarningMode0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label_DisplayMode As System.Windows.Forms.Label
    Friend WithEvents CheckBox_WarningActive As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Test As System.Windows.Forms.Label
    Friend WithEvents Panel_BG As System.Windows.Forms.Panel
    Friend WithEvents Label_BG_B As System.Windows.Forms.Label
    Friend WithEvents Label_BG_G As System.Windows.Forms.Label
    Friend WithEvents Label_BG_R As System.Windows.Forms.Label
    Friend WithEvents TextBox_BG_G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_BG_B As System.Windows.Forms.TextBox
    Friend WithEvents Label_Background As System.Windows.Forms.Label
    Friend WithEvents TextBox_BG_R As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar_BG_B As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_BG_G As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_BG_R As System.Windows.Forms.TrackBar
    Friend WithEvents Panel_FG As System.Windows.Forms.Panel
    Friend WithEvents Label_FG_B As System.Windows.Forms.Label
    Friend WithEvents Label_FG_G As System.Windows.Forms.Label
    Friend WithEvents Label_FG_R As System.Windows.Forms.Label
    Friend WithEvents TextBox_FG_G As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_FG_B As System.Windows.Forms.TextBox
    Friend WithEvents Label_Foreground As System.Windows.Forms.Label
    Friend WithEvents TextBox_FG_R As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar_FG_B As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_FG_G As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_FG_R As System.Windows.Forms.TrackBar
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents Label_WarningTime As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_WarningTime As System.Windows.Forms.NumericUpDown
End Class
