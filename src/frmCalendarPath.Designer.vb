Partial Class frmCalendarPath
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.btDate2 = New System.Windows.Forms.Button
        Me.btDate4 = New System.Windows.Forms.Button
        Me.btDate3 = New System.Windows.Forms.Button
        Me.btDate8 = New System.Windows.Forms.Button
        Me.btDate7 = New System.Windows.Forms.Button
        Me.btDate6 = New System.Windows.Forms.Button
        Me.btDate5 = New System.Windows.Forms.Button
        Me.cboPaths1 = New System.Windows.Forms.ComboBox
        Me.cboPaths2 = New System.Windows.Forms.ComboBox
        Me.cboPaths3 = New System.Windows.Forms.ComboBox
        Me.cboPaths4 = New System.Windows.Forms.ComboBox
        Me.cboPaths5 = New System.Windows.Forms.ComboBox
        Me.cboPaths6 = New System.Windows.Forms.ComboBox
        Me.cboPaths7 = New System.Windows.Forms.ComboBox
        Me.cboPaths8 = New System.Windows.Forms.ComboBox
        Me.numDaysToPlay3 = New System.Windows.Forms.NumericUpDown
        Me.numDaysToPlay1 = New System.Windows.Forms.NumericUpDown
        Me.numDaysToPlay2 = New System.Windows.Forms.NumericUpDown
        Me.numDaysToPlay4 = New System.Windows.Forms.NumericUpDown
        Me.numDaysToPlay5 = New System.Windows.Forms.NumericUpDown
        Me.numDaysToPlay6 = New System.Windows.Forms.NumericUpDown
        Me.numDaysToPlay7 = New System.Windows.Forms.NumericUpDown
        Me.numDaysToPlay8 = New System.Windows.Forms.NumericUpDown
        Me.lbTime = New System.Windows.Forms.Label
        Me.lbNumofDays = New System.Windows.Forms.Label
        Me.lbPathtoPlay = New System.Windows.Forms.Label
        Me.cbGoHome = New System.Windows.Forms.CheckBox
        Me.cbPlayDays1 = New System.Windows.Forms.CheckBox
        Me.cbPlayDays2 = New System.Windows.Forms.CheckBox
        Me.cbPlayDays3 = New System.Windows.Forms.CheckBox
        Me.cbPlayDays4 = New System.Windows.Forms.CheckBox
        Me.cbPlayDays5 = New System.Windows.Forms.CheckBox
        Me.cbPlayDays6 = New System.Windows.Forms.CheckBox
        Me.cbPlayDays7 = New System.Windows.Forms.CheckBox
        Me.cbPlayDays8 = New System.Windows.Forms.CheckBox
        Me.cbRecord8 = New System.Windows.Forms.CheckBox
        Me.cbRecord7 = New System.Windows.Forms.CheckBox
        Me.cbRecord6 = New System.Windows.Forms.CheckBox
        Me.cbRecord5 = New System.Windows.Forms.CheckBox
        Me.cbRecord4 = New System.Windows.Forms.CheckBox
        Me.cbRecord3 = New System.Windows.Forms.CheckBox
        Me.cbRecord2 = New System.Windows.Forms.CheckBox
        Me.cbRecord1 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btDate1 = New System.Windows.Forms.Button
        Me.tbHour2 = New System.Windows.Forms.TextBox
        Me.tbMin2 = New System.Windows.Forms.TextBox
        Me.tbSec2 = New System.Windows.Forms.TextBox
        Me.tbSec3 = New System.Windows.Forms.TextBox
        Me.tbMin3 = New System.Windows.Forms.TextBox
        Me.tbHour3 = New System.Windows.Forms.TextBox
        Me.tbSec4 = New System.Windows.Forms.TextBox
        Me.tbMin4 = New System.Windows.Forms.TextBox
        Me.tbHour4 = New System.Windows.Forms.TextBox
        Me.tbSec5 = New System.Windows.Forms.TextBox
        Me.tbMin5 = New System.Windows.Forms.TextBox
        Me.tbHour5 = New System.Windows.Forms.TextBox
        Me.tbSec6 = New System.Windows.Forms.TextBox
        Me.tbMin6 = New System.Windows.Forms.TextBox
        Me.tbHour6 = New System.Windows.Forms.TextBox
        Me.tbSec7 = New System.Windows.Forms.TextBox
        Me.tbMin7 = New System.Windows.Forms.TextBox
        Me.tbHour7 = New System.Windows.Forms.TextBox
        Me.tbSec8 = New System.Windows.Forms.TextBox
        Me.tbMin8 = New System.Windows.Forms.TextBox
        Me.tbHour8 = New System.Windows.Forms.TextBox
        Me.tbSec1 = New System.Windows.Forms.TextBox
        Me.tbMin1 = New System.Windows.Forms.TextBox
        Me.tbHour1 = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cbLightOn8 = New System.Windows.Forms.CheckBox
        Me.cbLightOn7 = New System.Windows.Forms.CheckBox
        Me.cbLightOn6 = New System.Windows.Forms.CheckBox
        Me.cbLightOn5 = New System.Windows.Forms.CheckBox
        Me.cbLightOn4 = New System.Windows.Forms.CheckBox
        Me.cbLightOn3 = New System.Windows.Forms.CheckBox
        Me.cbLightOn2 = New System.Windows.Forms.CheckBox
        Me.cbLightOn1 = New System.Windows.Forms.CheckBox
        Me.cbLightOn9 = New System.Windows.Forms.CheckBox
        Me.tbMin9 = New System.Windows.Forms.TextBox
        Me.cbRecord9 = New System.Windows.Forms.CheckBox
        Me.cbPlayDays9 = New System.Windows.Forms.CheckBox
        Me.cboPaths9 = New System.Windows.Forms.ComboBox
        Me.btDate9 = New System.Windows.Forms.Button
        Me.cbLightOn10 = New System.Windows.Forms.CheckBox
        Me.tbMin10 = New System.Windows.Forms.TextBox
        Me.cbRecord10 = New System.Windows.Forms.CheckBox
        Me.cbPlayDays10 = New System.Windows.Forms.CheckBox
        Me.cboPaths10 = New System.Windows.Forms.ComboBox
        Me.btDate10 = New System.Windows.Forms.Button
        Me.tbPlayTimeLeft1 = New System.Windows.Forms.TextBox
        Me.tbPlayTimeLeft8 = New System.Windows.Forms.TextBox
        Me.tbPlayTimeLeft7 = New System.Windows.Forms.TextBox
        Me.tbPlayTimeLeft6 = New System.Windows.Forms.TextBox
        Me.tbPlayTimeLeft5 = New System.Windows.Forms.TextBox
        Me.tbPlayTimeLeft4 = New System.Windows.Forms.TextBox
        Me.tbPlayTimeLeft3 = New System.Windows.Forms.TextBox
        Me.tbPlayTimeLeft2 = New System.Windows.Forms.TextBox
        Me.tbPlayTimeLeft9 = New System.Windows.Forms.TextBox
        Me.tbPlayTimeLeft10 = New System.Windows.Forms.TextBox
        Me.cbSentryRotate = New System.Windows.Forms.CheckBox
        Me.tbRotateDelay = New System.Windows.Forms.TextBox
        Me.btSetRotateDelay = New System.Windows.Forms.Button
        Me.lblSecurityTime = New System.Windows.Forms.Label
        Me.tbPathToSaveVideoFile = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbltime2play1 = New System.Windows.Forms.Label
        Me.lbltime2play2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        CType(Me.numDaysToPlay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDaysToPlay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDaysToPlay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDaysToPlay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDaysToPlay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDaysToPlay6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDaysToPlay7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDaysToPlay8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btDate2
        '
        Me.btDate2.Location = New System.Drawing.Point(80, 100)
        Me.btDate2.Name = "btDate2"
        Me.btDate2.Size = New System.Drawing.Size(48, 23)
        Me.btDate2.TabIndex = 4
        Me.btDate2.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.btDate2, "Press to Save Time")
        Me.btDate2.UseVisualStyleBackColor = True
        '
        'btDate4
        '
        Me.btDate4.Location = New System.Drawing.Point(80, 159)
        Me.btDate4.Name = "btDate4"
        Me.btDate4.Size = New System.Drawing.Size(48, 23)
        Me.btDate4.TabIndex = 8
        Me.btDate4.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.btDate4, "Press to Save Time")
        Me.btDate4.UseVisualStyleBackColor = True
        '
        'btDate3
        '
        Me.btDate3.Location = New System.Drawing.Point(80, 130)
        Me.btDate3.Name = "btDate3"
        Me.btDate3.Size = New System.Drawing.Size(48, 23)
        Me.btDate3.TabIndex = 5
        Me.btDate3.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.btDate3, "Press to Save Time")
        Me.btDate3.UseVisualStyleBackColor = True
        '
        'btDate8
        '
        Me.btDate8.Location = New System.Drawing.Point(80, 274)
        Me.btDate8.Name = "btDate8"
        Me.btDate8.Size = New System.Drawing.Size(48, 23)
        Me.btDate8.TabIndex = 16
        Me.btDate8.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.btDate8, "Press to Save Time")
        Me.btDate8.UseVisualStyleBackColor = True
        '
        'btDate7
        '
        Me.btDate7.Location = New System.Drawing.Point(80, 246)
        Me.btDate7.Name = "btDate7"
        Me.btDate7.Size = New System.Drawing.Size(48, 23)
        Me.btDate7.TabIndex = 13
        Me.btDate7.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.btDate7, "Press to Save Time")
        Me.btDate7.UseVisualStyleBackColor = True
        '
        'btDate6
        '
        Me.btDate6.Location = New System.Drawing.Point(80, 216)
        Me.btDate6.Name = "btDate6"
        Me.btDate6.Size = New System.Drawing.Size(48, 23)
        Me.btDate6.TabIndex = 12
        Me.btDate6.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.btDate6, "Press to Save Time")
        Me.btDate6.UseVisualStyleBackColor = True
        '
        'btDate5
        '
        Me.btDate5.Location = New System.Drawing.Point(80, 188)
        Me.btDate5.Name = "btDate5"
        Me.btDate5.Size = New System.Drawing.Size(48, 23)
        Me.btDate5.TabIndex = 9
        Me.btDate5.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.btDate5, "Press to Save Time")
        Me.btDate5.UseVisualStyleBackColor = True
        '
        'cboPaths1
        '
        Me.cboPaths1.BackColor = System.Drawing.Color.White
        Me.cboPaths1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaths1.ForeColor = System.Drawing.Color.Black
        Me.cboPaths1.FormattingEnabled = True
        Me.cboPaths1.Location = New System.Drawing.Point(374, 71)
        Me.cboPaths1.Name = "cboPaths1"
        Me.cboPaths1.Size = New System.Drawing.Size(164, 23)
        Me.cboPaths1.TabIndex = 177
        Me.cboPaths1.Text = "Play Path"
        Me.ToolTip1.SetToolTip(Me.cboPaths1, "Choose which path to run.")
        '
        'cboPaths2
        '
        Me.cboPaths2.BackColor = System.Drawing.Color.White
        Me.cboPaths2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaths2.ForeColor = System.Drawing.Color.Black
        Me.cboPaths2.FormattingEnabled = True
        Me.cboPaths2.Location = New System.Drawing.Point(374, 101)
        Me.cboPaths2.Name = "cboPaths2"
        Me.cboPaths2.Size = New System.Drawing.Size(164, 23)
        Me.cboPaths2.TabIndex = 178
        Me.cboPaths2.Text = "Play Path"
        Me.ToolTip1.SetToolTip(Me.cboPaths2, "Choose which path to run.")
        '
        'cboPaths3
        '
        Me.cboPaths3.BackColor = System.Drawing.Color.White
        Me.cboPaths3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaths3.ForeColor = System.Drawing.Color.Black
        Me.cboPaths3.FormattingEnabled = True
        Me.cboPaths3.Location = New System.Drawing.Point(374, 131)
        Me.cboPaths3.Name = "cboPaths3"
        Me.cboPaths3.Size = New System.Drawing.Size(164, 23)
        Me.cboPaths3.TabIndex = 179
        Me.cboPaths3.Text = "Play Path"
        Me.ToolTip1.SetToolTip(Me.cboPaths3, "Choose which path to run.")
        '
        'cboPaths4
        '
        Me.cboPaths4.BackColor = System.Drawing.Color.White
        Me.cboPaths4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaths4.ForeColor = System.Drawing.Color.Black
        Me.cboPaths4.FormattingEnabled = True
        Me.cboPaths4.Location = New System.Drawing.Point(374, 160)
        Me.cboPaths4.Name = "cboPaths4"
        Me.cboPaths4.Size = New System.Drawing.Size(164, 23)
        Me.cboPaths4.TabIndex = 180
        Me.cboPaths4.Text = "Play Path"
        Me.ToolTip1.SetToolTip(Me.cboPaths4, "Choose which path to run.")
        '
        'cboPaths5
        '
        Me.cboPaths5.BackColor = System.Drawing.Color.White
        Me.cboPaths5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaths5.ForeColor = System.Drawing.Color.Black
        Me.cboPaths5.FormattingEnabled = True
        Me.cboPaths5.Location = New System.Drawing.Point(374, 188)
        Me.cboPaths5.Name = "cboPaths5"
        Me.cboPaths5.Size = New System.Drawing.Size(164, 23)
        Me.cboPaths5.TabIndex = 181
        Me.cboPaths5.Text = "Play Path"
        Me.ToolTip1.SetToolTip(Me.cboPaths5, "Choose which path to run.")
        '
        'cboPaths6
        '
        Me.cboPaths6.BackColor = System.Drawing.Color.White
        Me.cboPaths6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaths6.ForeColor = System.Drawing.Color.Black
        Me.cboPaths6.FormattingEnabled = True
        Me.cboPaths6.Location = New System.Drawing.Point(374, 216)
        Me.cboPaths6.Name = "cboPaths6"
        Me.cboPaths6.Size = New System.Drawing.Size(164, 23)
        Me.cboPaths6.TabIndex = 182
        Me.cboPaths6.Text = "Play Path"
        Me.ToolTip1.SetToolTip(Me.cboPaths6, "Choose which path to run.")
        '
        'cboPaths7
        '
        Me.cboPaths7.BackColor = System.Drawing.Color.White
        Me.cboPaths7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaths7.ForeColor = System.Drawing.Color.Black
        Me.cboPaths7.FormattingEnabled = True
        Me.cboPaths7.Location = New System.Drawing.Point(374, 247)
        Me.cboPaths7.Name = "cboPaths7"
        Me.cboPaths7.Size = New System.Drawing.Size(164, 23)
        Me.cboPaths7.TabIndex = 183
        Me.cboPaths7.Text = "Play Path"
        Me.ToolTip1.SetToolTip(Me.cboPaths7, "Choose which path to run.")
        '
        'cboPaths8
        '
        Me.cboPaths8.BackColor = System.Drawing.Color.White
        Me.cboPaths8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaths8.ForeColor = System.Drawing.Color.Black
        Me.cboPaths8.FormattingEnabled = True
        Me.cboPaths8.Location = New System.Drawing.Point(374, 275)
        Me.cboPaths8.Name = "cboPaths8"
        Me.cboPaths8.Size = New System.Drawing.Size(164, 23)
        Me.cboPaths8.TabIndex = 184
        Me.cboPaths8.Text = "Play Path"
        Me.ToolTip1.SetToolTip(Me.cboPaths8, "Choose which path to run.")
        '
        'numDaysToPlay3
        '
        Me.numDaysToPlay3.AutoSize = True
        Me.numDaysToPlay3.BackColor = System.Drawing.Color.White
        Me.numDaysToPlay3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDaysToPlay3.ForeColor = System.Drawing.Color.Black
        Me.numDaysToPlay3.Location = New System.Drawing.Point(315, 132)
        Me.numDaysToPlay3.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.numDaysToPlay3.Name = "numDaysToPlay3"
        Me.numDaysToPlay3.Size = New System.Drawing.Size(51, 21)
        Me.numDaysToPlay3.TabIndex = 186
        Me.numDaysToPlay3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.numDaysToPlay3, "Number of Days.  1 = run every day")
        '
        'numDaysToPlay1
        '
        Me.numDaysToPlay1.AutoSize = True
        Me.numDaysToPlay1.BackColor = System.Drawing.Color.White
        Me.numDaysToPlay1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDaysToPlay1.ForeColor = System.Drawing.Color.Black
        Me.numDaysToPlay1.Location = New System.Drawing.Point(315, 72)
        Me.numDaysToPlay1.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.numDaysToPlay1.Name = "numDaysToPlay1"
        Me.numDaysToPlay1.Size = New System.Drawing.Size(51, 21)
        Me.numDaysToPlay1.TabIndex = 187
        Me.numDaysToPlay1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.numDaysToPlay1, "Number of Days.  1 = run every day")
        '
        'numDaysToPlay2
        '
        Me.numDaysToPlay2.AutoSize = True
        Me.numDaysToPlay2.BackColor = System.Drawing.Color.White
        Me.numDaysToPlay2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDaysToPlay2.ForeColor = System.Drawing.Color.Black
        Me.numDaysToPlay2.Location = New System.Drawing.Point(315, 102)
        Me.numDaysToPlay2.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.numDaysToPlay2.Name = "numDaysToPlay2"
        Me.numDaysToPlay2.Size = New System.Drawing.Size(51, 21)
        Me.numDaysToPlay2.TabIndex = 188
        Me.numDaysToPlay2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.numDaysToPlay2, "Number of Days.  1 = run every day")
        '
        'numDaysToPlay4
        '
        Me.numDaysToPlay4.AutoSize = True
        Me.numDaysToPlay4.BackColor = System.Drawing.Color.White
        Me.numDaysToPlay4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDaysToPlay4.ForeColor = System.Drawing.Color.Black
        Me.numDaysToPlay4.Location = New System.Drawing.Point(315, 161)
        Me.numDaysToPlay4.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.numDaysToPlay4.Name = "numDaysToPlay4"
        Me.numDaysToPlay4.Size = New System.Drawing.Size(51, 21)
        Me.numDaysToPlay4.TabIndex = 189
        Me.numDaysToPlay4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.numDaysToPlay4, "Number of Days.  1 = run every day")
        '
        'numDaysToPlay5
        '
        Me.numDaysToPlay5.AutoSize = True
        Me.numDaysToPlay5.BackColor = System.Drawing.Color.White
        Me.numDaysToPlay5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDaysToPlay5.ForeColor = System.Drawing.Color.Black
        Me.numDaysToPlay5.Location = New System.Drawing.Point(315, 189)
        Me.numDaysToPlay5.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.numDaysToPlay5.Name = "numDaysToPlay5"
        Me.numDaysToPlay5.Size = New System.Drawing.Size(51, 21)
        Me.numDaysToPlay5.TabIndex = 190
        Me.numDaysToPlay5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.numDaysToPlay5, "Number of Days.  1 = run every day")
        '
        'numDaysToPlay6
        '
        Me.numDaysToPlay6.AutoSize = True
        Me.numDaysToPlay6.BackColor = System.Drawing.Color.White
        Me.numDaysToPlay6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDaysToPlay6.ForeColor = System.Drawing.Color.Black
        Me.numDaysToPlay6.Location = New System.Drawing.Point(315, 218)
        Me.numDaysToPlay6.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.numDaysToPlay6.Name = "numDaysToPlay6"
        Me.numDaysToPlay6.Size = New System.Drawing.Size(51, 21)
        Me.numDaysToPlay6.TabIndex = 191
        Me.numDaysToPlay6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.numDaysToPlay6, "Number of Days.  1 = run every day")
        '
        'numDaysToPlay7
        '
        Me.numDaysToPlay7.AutoSize = True
        Me.numDaysToPlay7.BackColor = System.Drawing.Color.White
        Me.numDaysToPlay7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDaysToPlay7.ForeColor = System.Drawing.Color.Black
        Me.numDaysToPlay7.Location = New System.Drawing.Point(315, 248)
        Me.numDaysToPlay7.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.numDaysToPlay7.Name = "numDaysToPlay7"
        Me.numDaysToPlay7.Size = New System.Drawing.Size(51, 21)
        Me.numDaysToPlay7.TabIndex = 192
        Me.numDaysToPlay7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.numDaysToPlay7, "Number of Days.  1 = run every day")
        '
        'numDaysToPlay8
        '
        Me.numDaysToPlay8.AutoSize = True
        Me.numDaysToPlay8.BackColor = System.Drawing.Color.White
        Me.numDaysToPlay8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDaysToPlay8.ForeColor = System.Drawing.Color.Black
        Me.numDaysToPlay8.Location = New System.Drawing.Point(315, 275)
        Me.numDaysToPlay8.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.numDaysToPlay8.Name = "numDaysToPlay8"
        Me.numDaysToPlay8.Size = New System.Drawing.Size(51, 21)
        Me.numDaysToPlay8.TabIndex = 193
        Me.numDaysToPlay8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.numDaysToPlay8, "Number of Days.  1 = run every day")
        '
        'lbTime
        '
        Me.lbTime.AutoSize = True
        Me.lbTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTime.ForeColor = System.Drawing.Color.White
        Me.lbTime.Location = New System.Drawing.Point(158, 34)
        Me.lbTime.Name = "lbTime"
        Me.lbTime.Size = New System.Drawing.Size(73, 15)
        Me.lbTime.TabIndex = 194
        Me.lbTime.Text = "Start Time"
        '
        'lbNumofDays
        '
        Me.lbNumofDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNumofDays.ForeColor = System.Drawing.Color.White
        Me.lbNumofDays.Location = New System.Drawing.Point(317, 14)
        Me.lbNumofDays.Name = "lbNumofDays"
        Me.lbNumofDays.Size = New System.Drawing.Size(44, 55)
        Me.lbNumofDays.TabIndex = 195
        Me.lbNumofDays.Text = "Every # Days"
        Me.lbNumofDays.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbPathtoPlay
        '
        Me.lbPathtoPlay.AutoSize = True
        Me.lbPathtoPlay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPathtoPlay.ForeColor = System.Drawing.Color.White
        Me.lbPathtoPlay.Location = New System.Drawing.Point(374, 47)
        Me.lbPathtoPlay.Name = "lbPathtoPlay"
        Me.lbPathtoPlay.Size = New System.Drawing.Size(83, 15)
        Me.lbPathtoPlay.TabIndex = 196
        Me.lbPathtoPlay.Text = "Path to Play"
        '
        'cbGoHome
        '
        Me.cbGoHome.AutoSize = True
        Me.cbGoHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbGoHome.ForeColor = System.Drawing.Color.White
        Me.cbGoHome.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbGoHome.Location = New System.Drawing.Point(11, 426)
        Me.cbGoHome.Name = "cbGoHome"
        Me.cbGoHome.Size = New System.Drawing.Size(151, 19)
        Me.cbGoHome.TabIndex = 197
        Me.cbGoHome.Text = "Go home after play."
        Me.ToolTip1.SetToolTip(Me.cbGoHome, "Check to return to the dock.")
        Me.cbGoHome.UseVisualStyleBackColor = True
        '
        'cbPlayDays1
        '
        Me.cbPlayDays1.AutoSize = True
        Me.cbPlayDays1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPlayDays1.ForeColor = System.Drawing.Color.White
        Me.cbPlayDays1.Location = New System.Drawing.Point(11, 74)
        Me.cbPlayDays1.Name = "cbPlayDays1"
        Me.cbPlayDays1.Size = New System.Drawing.Size(63, 19)
        Me.cbPlayDays1.TabIndex = 198
        Me.cbPlayDays1.Text = "Active"
        Me.ToolTip1.SetToolTip(Me.cbPlayDays1, "Check to Activate this time.")
        Me.cbPlayDays1.UseVisualStyleBackColor = True
        '
        'cbPlayDays2
        '
        Me.cbPlayDays2.AutoSize = True
        Me.cbPlayDays2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPlayDays2.ForeColor = System.Drawing.Color.White
        Me.cbPlayDays2.Location = New System.Drawing.Point(11, 101)
        Me.cbPlayDays2.Name = "cbPlayDays2"
        Me.cbPlayDays2.Size = New System.Drawing.Size(63, 19)
        Me.cbPlayDays2.TabIndex = 199
        Me.cbPlayDays2.Text = "Active"
        Me.ToolTip1.SetToolTip(Me.cbPlayDays2, "Check to Activate this time.")
        Me.cbPlayDays2.UseVisualStyleBackColor = True
        '
        'cbPlayDays3
        '
        Me.cbPlayDays3.AutoSize = True
        Me.cbPlayDays3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPlayDays3.ForeColor = System.Drawing.Color.White
        Me.cbPlayDays3.Location = New System.Drawing.Point(11, 131)
        Me.cbPlayDays3.Name = "cbPlayDays3"
        Me.cbPlayDays3.Size = New System.Drawing.Size(63, 19)
        Me.cbPlayDays3.TabIndex = 200
        Me.cbPlayDays3.Text = "Active"
        Me.ToolTip1.SetToolTip(Me.cbPlayDays3, "Check to Activate this time.")
        Me.cbPlayDays3.UseVisualStyleBackColor = True
        '
        'cbPlayDays4
        '
        Me.cbPlayDays4.AutoSize = True
        Me.cbPlayDays4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPlayDays4.ForeColor = System.Drawing.Color.White
        Me.cbPlayDays4.Location = New System.Drawing.Point(11, 161)
        Me.cbPlayDays4.Name = "cbPlayDays4"
        Me.cbPlayDays4.Size = New System.Drawing.Size(63, 19)
        Me.cbPlayDays4.TabIndex = 201
        Me.cbPlayDays4.Text = "Active"
        Me.ToolTip1.SetToolTip(Me.cbPlayDays4, "Check to Activate this time.")
        Me.cbPlayDays4.UseVisualStyleBackColor = True
        '
        'cbPlayDays5
        '
        Me.cbPlayDays5.AutoSize = True
        Me.cbPlayDays5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPlayDays5.ForeColor = System.Drawing.Color.White
        Me.cbPlayDays5.Location = New System.Drawing.Point(11, 189)
        Me.cbPlayDays5.Name = "cbPlayDays5"
        Me.cbPlayDays5.Size = New System.Drawing.Size(63, 19)
        Me.cbPlayDays5.TabIndex = 202
        Me.cbPlayDays5.Text = "Active"
        Me.ToolTip1.SetToolTip(Me.cbPlayDays5, "Check to Activate this time.")
        Me.cbPlayDays5.UseVisualStyleBackColor = True
        '
        'cbPlayDays6
        '
        Me.cbPlayDays6.AutoSize = True
        Me.cbPlayDays6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPlayDays6.ForeColor = System.Drawing.Color.White
        Me.cbPlayDays6.Location = New System.Drawing.Point(11, 218)
        Me.cbPlayDays6.Name = "cbPlayDays6"
        Me.cbPlayDays6.Size = New System.Drawing.Size(63, 19)
        Me.cbPlayDays6.TabIndex = 203
        Me.cbPlayDays6.Text = "Active"
        Me.ToolTip1.SetToolTip(Me.cbPlayDays6, "Check to Activate this time.")
        Me.cbPlayDays6.UseVisualStyleBackColor = True
        '
        'cbPlayDays7
        '
        Me.cbPlayDays7.AutoSize = True
        Me.cbPlayDays7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPlayDays7.ForeColor = System.Drawing.Color.White
        Me.cbPlayDays7.Location = New System.Drawing.Point(11, 247)
        Me.cbPlayDays7.Name = "cbPlayDays7"
        Me.cbPlayDays7.Size = New System.Drawing.Size(63, 19)
        Me.cbPlayDays7.TabIndex = 204
        Me.cbPlayDays7.Text = "Active"
        Me.ToolTip1.SetToolTip(Me.cbPlayDays7, "Check to Activate this time.")
        Me.cbPlayDays7.UseVisualStyleBackColor = True
        '
        'cbPlayDays8
        '
        Me.cbPlayDays8.AutoSize = True
        Me.cbPlayDays8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPlayDays8.ForeColor = System.Drawing.Color.White
        Me.cbPlayDays8.Location = New System.Drawing.Point(11, 277)
        Me.cbPlayDays8.Name = "cbPlayDays8"
        Me.cbPlayDays8.Size = New System.Drawing.Size(63, 19)
        Me.cbPlayDays8.TabIndex = 205
        Me.cbPlayDays8.Text = "Active"
        Me.ToolTip1.SetToolTip(Me.cbPlayDays8, "Check to Activate this time.")
        Me.cbPlayDays8.UseVisualStyleBackColor = True
        '
        'cbRecord8
        '
        Me.cbRecord8.AutoSize = True
        Me.cbRecord8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRecord8.ForeColor = System.Drawing.Color.White
        Me.cbRecord8.Location = New System.Drawing.Point(555, 279)
        Me.cbRecord8.Name = "cbRecord8"
        Me.cbRecord8.Size = New System.Drawing.Size(72, 19)
        Me.cbRecord8.TabIndex = 213
        Me.cbRecord8.Text = "Record"
        Me.ToolTip1.SetToolTip(Me.cbRecord8, "Check if you want to record")
        Me.cbRecord8.UseVisualStyleBackColor = True
        '
        'cbRecord7
        '
        Me.cbRecord7.AutoSize = True
        Me.cbRecord7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRecord7.ForeColor = System.Drawing.Color.White
        Me.cbRecord7.Location = New System.Drawing.Point(555, 250)
        Me.cbRecord7.Name = "cbRecord7"
        Me.cbRecord7.Size = New System.Drawing.Size(72, 19)
        Me.cbRecord7.TabIndex = 212
        Me.cbRecord7.Text = "Record"
        Me.ToolTip1.SetToolTip(Me.cbRecord7, "Check if you want to record")
        Me.cbRecord7.UseVisualStyleBackColor = True
        '
        'cbRecord6
        '
        Me.cbRecord6.AutoSize = True
        Me.cbRecord6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRecord6.ForeColor = System.Drawing.Color.White
        Me.cbRecord6.Location = New System.Drawing.Point(555, 222)
        Me.cbRecord6.Name = "cbRecord6"
        Me.cbRecord6.Size = New System.Drawing.Size(72, 19)
        Me.cbRecord6.TabIndex = 211
        Me.cbRecord6.Text = "Record"
        Me.ToolTip1.SetToolTip(Me.cbRecord6, "Check if you want to record")
        Me.cbRecord6.UseVisualStyleBackColor = True
        '
        'cbRecord5
        '
        Me.cbRecord5.AutoSize = True
        Me.cbRecord5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRecord5.ForeColor = System.Drawing.Color.White
        Me.cbRecord5.Location = New System.Drawing.Point(555, 192)
        Me.cbRecord5.Name = "cbRecord5"
        Me.cbRecord5.Size = New System.Drawing.Size(72, 19)
        Me.cbRecord5.TabIndex = 210
        Me.cbRecord5.Text = "Record"
        Me.ToolTip1.SetToolTip(Me.cbRecord5, "Check if you want to record")
        Me.cbRecord5.UseVisualStyleBackColor = True
        '
        'cbRecord4
        '
        Me.cbRecord4.AutoSize = True
        Me.cbRecord4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRecord4.ForeColor = System.Drawing.Color.White
        Me.cbRecord4.Location = New System.Drawing.Point(555, 165)
        Me.cbRecord4.Name = "cbRecord4"
        Me.cbRecord4.Size = New System.Drawing.Size(72, 19)
        Me.cbRecord4.TabIndex = 209
        Me.cbRecord4.Text = "Record"
        Me.ToolTip1.SetToolTip(Me.cbRecord4, "Check if you want to record")
        Me.cbRecord4.UseVisualStyleBackColor = True
        '
        'cbRecord3
        '
        Me.cbRecord3.AutoSize = True
        Me.cbRecord3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRecord3.ForeColor = System.Drawing.Color.White
        Me.cbRecord3.Location = New System.Drawing.Point(555, 135)
        Me.cbRecord3.Name = "cbRecord3"
        Me.cbRecord3.Size = New System.Drawing.Size(72, 19)
        Me.cbRecord3.TabIndex = 208
        Me.cbRecord3.Text = "Record"
        Me.ToolTip1.SetToolTip(Me.cbRecord3, "Check if you want to record")
        Me.cbRecord3.UseVisualStyleBackColor = True
        '
        'cbRecord2
        '
        Me.cbRecord2.AutoSize = True
        Me.cbRecord2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRecord2.ForeColor = System.Drawing.Color.White
        Me.cbRecord2.Location = New System.Drawing.Point(555, 104)
        Me.cbRecord2.Name = "cbRecord2"
        Me.cbRecord2.Size = New System.Drawing.Size(72, 19)
        Me.cbRecord2.TabIndex = 207
        Me.cbRecord2.Text = "Record"
        Me.ToolTip1.SetToolTip(Me.cbRecord2, "Check if you want to record")
        Me.cbRecord2.UseVisualStyleBackColor = True
        '
        'cbRecord1
        '
        Me.cbRecord1.AutoSize = True
        Me.cbRecord1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRecord1.ForeColor = System.Drawing.Color.White
        Me.cbRecord1.Location = New System.Drawing.Point(555, 74)
        Me.cbRecord1.Name = "cbRecord1"
        Me.cbRecord1.Size = New System.Drawing.Size(72, 19)
        Me.cbRecord1.TabIndex = 206
        Me.cbRecord1.Text = "Record"
        Me.ToolTip1.SetToolTip(Me.cbRecord1, "Check if you want to record")
        Me.cbRecord1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(139, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 15)
        Me.Label1.TabIndex = 218
        Me.Label1.Text = "HH"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(176, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 15)
        Me.Label2.TabIndex = 219
        Me.Label2.Text = "MM"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(217, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 15)
        Me.Label3.TabIndex = 220
        Me.Label3.Text = "SS"
        '
        'btDate1
        '
        Me.btDate1.Location = New System.Drawing.Point(80, 73)
        Me.btDate1.Name = "btDate1"
        Me.btDate1.Size = New System.Drawing.Size(48, 23)
        Me.btDate1.TabIndex = 1
        Me.btDate1.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.btDate1, "Press to Save Time")
        Me.btDate1.UseVisualStyleBackColor = True
        '
        'tbHour2
        '
        Me.tbHour2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbHour2.Location = New System.Drawing.Point(136, 101)
        Me.tbHour2.Name = "tbHour2"
        Me.tbHour2.Size = New System.Drawing.Size(33, 22)
        Me.tbHour2.TabIndex = 242
        Me.tbHour2.Text = "00"
        Me.tbHour2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbHour2, "Hour in 24 hour format. 22 = 8 P.M.")
        '
        'tbMin2
        '
        Me.tbMin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMin2.Location = New System.Drawing.Point(175, 101)
        Me.tbMin2.Name = "tbMin2"
        Me.tbMin2.Size = New System.Drawing.Size(33, 22)
        Me.tbMin2.TabIndex = 243
        Me.tbMin2.Text = "00"
        Me.tbMin2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbMin2, "Minutes")
        '
        'tbSec2
        '
        Me.tbSec2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSec2.Location = New System.Drawing.Point(214, 101)
        Me.tbSec2.Name = "tbSec2"
        Me.tbSec2.Size = New System.Drawing.Size(33, 22)
        Me.tbSec2.TabIndex = 244
        Me.tbSec2.Text = "00"
        Me.tbSec2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbSec2, "Seconds")
        '
        'tbSec3
        '
        Me.tbSec3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSec3.Location = New System.Drawing.Point(214, 130)
        Me.tbSec3.Name = "tbSec3"
        Me.tbSec3.Size = New System.Drawing.Size(33, 22)
        Me.tbSec3.TabIndex = 247
        Me.tbSec3.Text = "00"
        Me.tbSec3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbSec3, "Seconds")
        '
        'tbMin3
        '
        Me.tbMin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMin3.Location = New System.Drawing.Point(175, 130)
        Me.tbMin3.Name = "tbMin3"
        Me.tbMin3.Size = New System.Drawing.Size(33, 22)
        Me.tbMin3.TabIndex = 246
        Me.tbMin3.Text = "00"
        Me.tbMin3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbMin3, "Minutes")
        '
        'tbHour3
        '
        Me.tbHour3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbHour3.Location = New System.Drawing.Point(136, 130)
        Me.tbHour3.Name = "tbHour3"
        Me.tbHour3.Size = New System.Drawing.Size(33, 22)
        Me.tbHour3.TabIndex = 245
        Me.tbHour3.Text = "00"
        Me.tbHour3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbHour3, "Hour in 24 hour format. 22 = 8 P.M.")
        '
        'tbSec4
        '
        Me.tbSec4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSec4.Location = New System.Drawing.Point(214, 159)
        Me.tbSec4.Name = "tbSec4"
        Me.tbSec4.Size = New System.Drawing.Size(33, 22)
        Me.tbSec4.TabIndex = 250
        Me.tbSec4.Text = "00"
        Me.tbSec4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbSec4, "Seconds")
        '
        'tbMin4
        '
        Me.tbMin4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMin4.Location = New System.Drawing.Point(175, 159)
        Me.tbMin4.Name = "tbMin4"
        Me.tbMin4.Size = New System.Drawing.Size(33, 22)
        Me.tbMin4.TabIndex = 249
        Me.tbMin4.Text = "00"
        Me.tbMin4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbMin4, "Minutes")
        '
        'tbHour4
        '
        Me.tbHour4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbHour4.Location = New System.Drawing.Point(136, 159)
        Me.tbHour4.Name = "tbHour4"
        Me.tbHour4.Size = New System.Drawing.Size(33, 22)
        Me.tbHour4.TabIndex = 248
        Me.tbHour4.Text = "00"
        Me.tbHour4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbHour4, "Hour in 24 hour format. 22 = 8 P.M.")
        '
        'tbSec5
        '
        Me.tbSec5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSec5.Location = New System.Drawing.Point(214, 188)
        Me.tbSec5.Name = "tbSec5"
        Me.tbSec5.Size = New System.Drawing.Size(33, 22)
        Me.tbSec5.TabIndex = 253
        Me.tbSec5.Text = "00"
        Me.tbSec5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbSec5, "Seconds")
        '
        'tbMin5
        '
        Me.tbMin5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMin5.Location = New System.Drawing.Point(175, 188)
        Me.tbMin5.Name = "tbMin5"
        Me.tbMin5.Size = New System.Drawing.Size(33, 22)
        Me.tbMin5.TabIndex = 252
        Me.tbMin5.Text = "00"
        Me.tbMin5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbMin5, "Minutes")
        '
        'tbHour5
        '
        Me.tbHour5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbHour5.Location = New System.Drawing.Point(136, 188)
        Me.tbHour5.Name = "tbHour5"
        Me.tbHour5.Size = New System.Drawing.Size(33, 22)
        Me.tbHour5.TabIndex = 251
        Me.tbHour5.Text = "00"
        Me.tbHour5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbHour5, "Hour in 24 hour format. 22 = 8 P.M.")
        '
        'tbSec6
        '
        Me.tbSec6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSec6.Location = New System.Drawing.Point(214, 216)
        Me.tbSec6.Name = "tbSec6"
        Me.tbSec6.Size = New System.Drawing.Size(33, 22)
        Me.tbSec6.TabIndex = 256
        Me.tbSec6.Text = "00"
        Me.tbSec6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbSec6, "Seconds")
        '
        'tbMin6
        '
        Me.tbMin6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMin6.Location = New System.Drawing.Point(175, 216)
        Me.tbMin6.Name = "tbMin6"
        Me.tbMin6.Size = New System.Drawing.Size(33, 22)
        Me.tbMin6.TabIndex = 255
        Me.tbMin6.Text = "00"
        Me.tbMin6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbMin6, "Minutes")
        '
        'tbHour6
        '
        Me.tbHour6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbHour6.Location = New System.Drawing.Point(136, 216)
        Me.tbHour6.Name = "tbHour6"
        Me.tbHour6.Size = New System.Drawing.Size(33, 22)
        Me.tbHour6.TabIndex = 254
        Me.tbHour6.Text = "00"
        Me.tbHour6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbHour6, "Hour in 24 hour format. 22 = 8 P.M.")
        '
        'tbSec7
        '
        Me.tbSec7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSec7.Location = New System.Drawing.Point(214, 246)
        Me.tbSec7.Name = "tbSec7"
        Me.tbSec7.Size = New System.Drawing.Size(33, 22)
        Me.tbSec7.TabIndex = 259
        Me.tbSec7.Text = "00"
        Me.tbSec7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbSec7, "Seconds")
        '
        'tbMin7
        '
        Me.tbMin7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMin7.Location = New System.Drawing.Point(175, 246)
        Me.tbMin7.Name = "tbMin7"
        Me.tbMin7.Size = New System.Drawing.Size(33, 22)
        Me.tbMin7.TabIndex = 258
        Me.tbMin7.Text = "00"
        Me.tbMin7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbMin7, "Minutes")
        '
        'tbHour7
        '
        Me.tbHour7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbHour7.Location = New System.Drawing.Point(136, 246)
        Me.tbHour7.Name = "tbHour7"
        Me.tbHour7.Size = New System.Drawing.Size(33, 22)
        Me.tbHour7.TabIndex = 257
        Me.tbHour7.Text = "00"
        Me.tbHour7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbHour7, "Hour in 24 hour format. 22 = 8 P.M.")
        '
        'tbSec8
        '
        Me.tbSec8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSec8.Location = New System.Drawing.Point(214, 274)
        Me.tbSec8.Name = "tbSec8"
        Me.tbSec8.Size = New System.Drawing.Size(33, 22)
        Me.tbSec8.TabIndex = 262
        Me.tbSec8.Text = "00"
        Me.tbSec8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbSec8, "Seconds")
        '
        'tbMin8
        '
        Me.tbMin8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMin8.Location = New System.Drawing.Point(175, 274)
        Me.tbMin8.Name = "tbMin8"
        Me.tbMin8.Size = New System.Drawing.Size(33, 22)
        Me.tbMin8.TabIndex = 261
        Me.tbMin8.Text = "00"
        Me.tbMin8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbMin8, "Minutes")
        '
        'tbHour8
        '
        Me.tbHour8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbHour8.Location = New System.Drawing.Point(136, 274)
        Me.tbHour8.Name = "tbHour8"
        Me.tbHour8.Size = New System.Drawing.Size(33, 22)
        Me.tbHour8.TabIndex = 260
        Me.tbHour8.Text = "00"
        Me.tbHour8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbHour8, "Hour in 24 hour format. 22 = 8 P.M.")
        '
        'tbSec1
        '
        Me.tbSec1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSec1.Location = New System.Drawing.Point(214, 74)
        Me.tbSec1.Name = "tbSec1"
        Me.tbSec1.Size = New System.Drawing.Size(33, 22)
        Me.tbSec1.TabIndex = 265
        Me.tbSec1.Text = "00"
        Me.tbSec1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbSec1, "Seconds")
        '
        'tbMin1
        '
        Me.tbMin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMin1.Location = New System.Drawing.Point(175, 74)
        Me.tbMin1.Name = "tbMin1"
        Me.tbMin1.Size = New System.Drawing.Size(33, 22)
        Me.tbMin1.TabIndex = 264
        Me.tbMin1.Text = "00"
        Me.tbMin1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbMin1, "Minutes")
        '
        'tbHour1
        '
        Me.tbHour1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbHour1.Location = New System.Drawing.Point(136, 74)
        Me.tbHour1.Name = "tbHour1"
        Me.tbHour1.Size = New System.Drawing.Size(33, 22)
        Me.tbHour1.TabIndex = 263
        Me.tbHour1.Text = "00"
        Me.tbHour1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbHour1, "Hour in 24 hour format. 22 = 8 P.M.")
        '
        'cbLightOn8
        '
        Me.cbLightOn8.AutoSize = True
        Me.cbLightOn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLightOn8.ForeColor = System.Drawing.Color.White
        Me.cbLightOn8.Location = New System.Drawing.Point(633, 279)
        Me.cbLightOn8.Name = "cbLightOn8"
        Me.cbLightOn8.Size = New System.Drawing.Size(80, 19)
        Me.cbLightOn8.TabIndex = 275
        Me.cbLightOn8.Text = "Light On"
        Me.ToolTip1.SetToolTip(Me.cbLightOn8, "Check if you want Light On")
        Me.cbLightOn8.UseVisualStyleBackColor = True
        '
        'cbLightOn7
        '
        Me.cbLightOn7.AutoSize = True
        Me.cbLightOn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLightOn7.ForeColor = System.Drawing.Color.White
        Me.cbLightOn7.Location = New System.Drawing.Point(633, 250)
        Me.cbLightOn7.Name = "cbLightOn7"
        Me.cbLightOn7.Size = New System.Drawing.Size(80, 19)
        Me.cbLightOn7.TabIndex = 274
        Me.cbLightOn7.Text = "Light On"
        Me.ToolTip1.SetToolTip(Me.cbLightOn7, "Check if you want Light On")
        Me.cbLightOn7.UseVisualStyleBackColor = True
        '
        'cbLightOn6
        '
        Me.cbLightOn6.AutoSize = True
        Me.cbLightOn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLightOn6.ForeColor = System.Drawing.Color.White
        Me.cbLightOn6.Location = New System.Drawing.Point(633, 222)
        Me.cbLightOn6.Name = "cbLightOn6"
        Me.cbLightOn6.Size = New System.Drawing.Size(80, 19)
        Me.cbLightOn6.TabIndex = 273
        Me.cbLightOn6.Text = "Light On"
        Me.ToolTip1.SetToolTip(Me.cbLightOn6, "Check if you want Light On")
        Me.cbLightOn6.UseVisualStyleBackColor = True
        '
        'cbLightOn5
        '
        Me.cbLightOn5.AutoSize = True
        Me.cbLightOn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLightOn5.ForeColor = System.Drawing.Color.White
        Me.cbLightOn5.Location = New System.Drawing.Point(633, 192)
        Me.cbLightOn5.Name = "cbLightOn5"
        Me.cbLightOn5.Size = New System.Drawing.Size(80, 19)
        Me.cbLightOn5.TabIndex = 272
        Me.cbLightOn5.Text = "Light On"
        Me.ToolTip1.SetToolTip(Me.cbLightOn5, "Check if you want Light On")
        Me.cbLightOn5.UseVisualStyleBackColor = True
        '
        'cbLightOn4
        '
        Me.cbLightOn4.AutoSize = True
        Me.cbLightOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLightOn4.ForeColor = System.Drawing.Color.White
        Me.cbLightOn4.Location = New System.Drawing.Point(633, 165)
        Me.cbLightOn4.Name = "cbLightOn4"
        Me.cbLightOn4.Size = New System.Drawing.Size(80, 19)
        Me.cbLightOn4.TabIndex = 271
        Me.cbLightOn4.Text = "Light On"
        Me.ToolTip1.SetToolTip(Me.cbLightOn4, "Check if you want Light On")
        Me.cbLightOn4.UseVisualStyleBackColor = True
        '
        'cbLightOn3
        '
        Me.cbLightOn3.AutoSize = True
        Me.cbLightOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLightOn3.ForeColor = System.Drawing.Color.White
        Me.cbLightOn3.Location = New System.Drawing.Point(633, 135)
        Me.cbLightOn3.Name = "cbLightOn3"
        Me.cbLightOn3.Size = New System.Drawing.Size(80, 19)
        Me.cbLightOn3.TabIndex = 270
        Me.cbLightOn3.Text = "Light On"
        Me.ToolTip1.SetToolTip(Me.cbLightOn3, "Check if you want Light On")
        Me.cbLightOn3.UseVisualStyleBackColor = True
        '
        'cbLightOn2
        '
        Me.cbLightOn2.AutoSize = True
        Me.cbLightOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLightOn2.ForeColor = System.Drawing.Color.White
        Me.cbLightOn2.Location = New System.Drawing.Point(633, 104)
        Me.cbLightOn2.Name = "cbLightOn2"
        Me.cbLightOn2.Size = New System.Drawing.Size(80, 19)
        Me.cbLightOn2.TabIndex = 269
        Me.cbLightOn2.Text = "Light On"
        Me.ToolTip1.SetToolTip(Me.cbLightOn2, "Check if you want Light On")
        Me.cbLightOn2.UseVisualStyleBackColor = True
        '
        'cbLightOn1
        '
        Me.cbLightOn1.AutoSize = True
        Me.cbLightOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLightOn1.ForeColor = System.Drawing.Color.White
        Me.cbLightOn1.Location = New System.Drawing.Point(633, 74)
        Me.cbLightOn1.Name = "cbLightOn1"
        Me.cbLightOn1.Size = New System.Drawing.Size(80, 19)
        Me.cbLightOn1.TabIndex = 268
        Me.cbLightOn1.Text = "Light On"
        Me.ToolTip1.SetToolTip(Me.cbLightOn1, "Check if you want Light On")
        Me.cbLightOn1.UseVisualStyleBackColor = True
        '
        'cbLightOn9
        '
        Me.cbLightOn9.AutoSize = True
        Me.cbLightOn9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLightOn9.ForeColor = System.Drawing.Color.White
        Me.cbLightOn9.Location = New System.Drawing.Point(513, 364)
        Me.cbLightOn9.Name = "cbLightOn9"
        Me.cbLightOn9.Size = New System.Drawing.Size(80, 19)
        Me.cbLightOn9.TabIndex = 286
        Me.cbLightOn9.Text = "Light On"
        Me.ToolTip1.SetToolTip(Me.cbLightOn9, "Check if you want Light On")
        Me.cbLightOn9.UseVisualStyleBackColor = True
        '
        'tbMin9
        '
        Me.tbMin9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMin9.Location = New System.Drawing.Point(137, 361)
        Me.tbMin9.Name = "tbMin9"
        Me.tbMin9.Size = New System.Drawing.Size(41, 22)
        Me.tbMin9.TabIndex = 283
        Me.tbMin9.Text = "00"
        Me.tbMin9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbMin9, "Hour in 24 hour format. 22 = 8 P.M.")
        '
        'cbRecord9
        '
        Me.cbRecord9.AutoSize = True
        Me.cbRecord9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRecord9.ForeColor = System.Drawing.Color.White
        Me.cbRecord9.Location = New System.Drawing.Point(435, 364)
        Me.cbRecord9.Name = "cbRecord9"
        Me.cbRecord9.Size = New System.Drawing.Size(72, 19)
        Me.cbRecord9.TabIndex = 282
        Me.cbRecord9.Text = "Record"
        Me.ToolTip1.SetToolTip(Me.cbRecord9, "Check if you want to record")
        Me.cbRecord9.UseVisualStyleBackColor = True
        '
        'cbPlayDays9
        '
        Me.cbPlayDays9.AutoSize = True
        Me.cbPlayDays9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPlayDays9.ForeColor = System.Drawing.Color.White
        Me.cbPlayDays9.Location = New System.Drawing.Point(12, 361)
        Me.cbPlayDays9.Name = "cbPlayDays9"
        Me.cbPlayDays9.Size = New System.Drawing.Size(63, 19)
        Me.cbPlayDays9.TabIndex = 281
        Me.cbPlayDays9.Text = "Active"
        Me.ToolTip1.SetToolTip(Me.cbPlayDays9, "Check to Activate this time.")
        Me.cbPlayDays9.UseVisualStyleBackColor = True
        '
        'cboPaths9
        '
        Me.cboPaths9.BackColor = System.Drawing.Color.White
        Me.cboPaths9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaths9.ForeColor = System.Drawing.Color.Black
        Me.cboPaths9.FormattingEnabled = True
        Me.cboPaths9.Location = New System.Drawing.Point(257, 359)
        Me.cboPaths9.Name = "cboPaths9"
        Me.cboPaths9.Size = New System.Drawing.Size(164, 23)
        Me.cboPaths9.TabIndex = 279
        Me.cboPaths9.Text = "Play Path"
        Me.ToolTip1.SetToolTip(Me.cboPaths9, "Choose which path to run.")
        '
        'btDate9
        '
        Me.btDate9.Location = New System.Drawing.Point(80, 359)
        Me.btDate9.Name = "btDate9"
        Me.btDate9.Size = New System.Drawing.Size(48, 23)
        Me.btDate9.TabIndex = 278
        Me.btDate9.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.btDate9, "Press to Save Time")
        Me.btDate9.UseVisualStyleBackColor = True
        '
        'cbLightOn10
        '
        Me.cbLightOn10.AutoSize = True
        Me.cbLightOn10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLightOn10.ForeColor = System.Drawing.Color.White
        Me.cbLightOn10.Location = New System.Drawing.Point(513, 393)
        Me.cbLightOn10.Name = "cbLightOn10"
        Me.cbLightOn10.Size = New System.Drawing.Size(80, 19)
        Me.cbLightOn10.TabIndex = 295
        Me.cbLightOn10.Text = "Light On"
        Me.ToolTip1.SetToolTip(Me.cbLightOn10, "Check if you want Light On")
        Me.cbLightOn10.UseVisualStyleBackColor = True
        '
        'tbMin10
        '
        Me.tbMin10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMin10.Location = New System.Drawing.Point(137, 389)
        Me.tbMin10.Name = "tbMin10"
        Me.tbMin10.Size = New System.Drawing.Size(41, 22)
        Me.tbMin10.TabIndex = 292
        Me.tbMin10.Text = "00"
        Me.tbMin10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbMin10, "Hour in 24 hour format. 22 = 8 P.M.")
        '
        'cbRecord10
        '
        Me.cbRecord10.AutoSize = True
        Me.cbRecord10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRecord10.ForeColor = System.Drawing.Color.White
        Me.cbRecord10.Location = New System.Drawing.Point(435, 393)
        Me.cbRecord10.Name = "cbRecord10"
        Me.cbRecord10.Size = New System.Drawing.Size(72, 19)
        Me.cbRecord10.TabIndex = 291
        Me.cbRecord10.Text = "Record"
        Me.ToolTip1.SetToolTip(Me.cbRecord10, "Check if you want to record")
        Me.cbRecord10.UseVisualStyleBackColor = True
        '
        'cbPlayDays10
        '
        Me.cbPlayDays10.AutoSize = True
        Me.cbPlayDays10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPlayDays10.ForeColor = System.Drawing.Color.White
        Me.cbPlayDays10.Location = New System.Drawing.Point(12, 390)
        Me.cbPlayDays10.Name = "cbPlayDays10"
        Me.cbPlayDays10.Size = New System.Drawing.Size(63, 19)
        Me.cbPlayDays10.TabIndex = 290
        Me.cbPlayDays10.Text = "Active"
        Me.ToolTip1.SetToolTip(Me.cbPlayDays10, "Check to Activate this time.")
        Me.cbPlayDays10.UseVisualStyleBackColor = True
        '
        'cboPaths10
        '
        Me.cboPaths10.BackColor = System.Drawing.Color.White
        Me.cboPaths10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaths10.ForeColor = System.Drawing.Color.Black
        Me.cboPaths10.FormattingEnabled = True
        Me.cboPaths10.Location = New System.Drawing.Point(256, 388)
        Me.cboPaths10.Name = "cboPaths10"
        Me.cboPaths10.Size = New System.Drawing.Size(164, 23)
        Me.cboPaths10.TabIndex = 288
        Me.cboPaths10.Text = "Play Path"
        Me.ToolTip1.SetToolTip(Me.cboPaths10, "Choose which path to run.")
        '
        'btDate10
        '
        Me.btDate10.Location = New System.Drawing.Point(80, 388)
        Me.btDate10.Name = "btDate10"
        Me.btDate10.Size = New System.Drawing.Size(48, 23)
        Me.btDate10.TabIndex = 287
        Me.btDate10.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.btDate10, "Press to Save Time")
        Me.btDate10.UseVisualStyleBackColor = True
        '
        'tbPlayTimeLeft1
        '
        Me.tbPlayTimeLeft1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPlayTimeLeft1.Location = New System.Drawing.Point(263, 74)
        Me.tbPlayTimeLeft1.Name = "tbPlayTimeLeft1"
        Me.tbPlayTimeLeft1.Size = New System.Drawing.Size(33, 22)
        Me.tbPlayTimeLeft1.TabIndex = 306
        Me.tbPlayTimeLeft1.Text = "00"
        Me.tbPlayTimeLeft1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbPlayTimeLeft1, "Delay before returning to dock.  Go Home after play MUST be checked.")
        '
        'tbPlayTimeLeft8
        '
        Me.tbPlayTimeLeft8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPlayTimeLeft8.Location = New System.Drawing.Point(263, 274)
        Me.tbPlayTimeLeft8.Name = "tbPlayTimeLeft8"
        Me.tbPlayTimeLeft8.Size = New System.Drawing.Size(33, 22)
        Me.tbPlayTimeLeft8.TabIndex = 305
        Me.tbPlayTimeLeft8.Text = "00"
        Me.tbPlayTimeLeft8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbPlayTimeLeft8, "Delay before returning to dock.  Go Home after play MUST be checked.")
        '
        'tbPlayTimeLeft7
        '
        Me.tbPlayTimeLeft7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPlayTimeLeft7.Location = New System.Drawing.Point(263, 246)
        Me.tbPlayTimeLeft7.Name = "tbPlayTimeLeft7"
        Me.tbPlayTimeLeft7.Size = New System.Drawing.Size(33, 22)
        Me.tbPlayTimeLeft7.TabIndex = 304
        Me.tbPlayTimeLeft7.Text = "00"
        Me.tbPlayTimeLeft7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbPlayTimeLeft7, "Delay before returning to dock.  Go Home after play MUST be checked.")
        '
        'tbPlayTimeLeft6
        '
        Me.tbPlayTimeLeft6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPlayTimeLeft6.Location = New System.Drawing.Point(263, 216)
        Me.tbPlayTimeLeft6.Name = "tbPlayTimeLeft6"
        Me.tbPlayTimeLeft6.Size = New System.Drawing.Size(33, 22)
        Me.tbPlayTimeLeft6.TabIndex = 303
        Me.tbPlayTimeLeft6.Text = "00"
        Me.tbPlayTimeLeft6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbPlayTimeLeft6, "Delay before returning to dock.  Go Home after play MUST be checked.")
        '
        'tbPlayTimeLeft5
        '
        Me.tbPlayTimeLeft5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPlayTimeLeft5.Location = New System.Drawing.Point(263, 188)
        Me.tbPlayTimeLeft5.Name = "tbPlayTimeLeft5"
        Me.tbPlayTimeLeft5.Size = New System.Drawing.Size(33, 22)
        Me.tbPlayTimeLeft5.TabIndex = 302
        Me.tbPlayTimeLeft5.Text = "00"
        Me.tbPlayTimeLeft5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbPlayTimeLeft5, "Delay before returning to dock.  Go Home after play MUST be checked.")
        '
        'tbPlayTimeLeft4
        '
        Me.tbPlayTimeLeft4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPlayTimeLeft4.Location = New System.Drawing.Point(263, 159)
        Me.tbPlayTimeLeft4.Name = "tbPlayTimeLeft4"
        Me.tbPlayTimeLeft4.Size = New System.Drawing.Size(33, 22)
        Me.tbPlayTimeLeft4.TabIndex = 301
        Me.tbPlayTimeLeft4.Text = "00"
        Me.tbPlayTimeLeft4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbPlayTimeLeft4, "Delay before returning to dock.  Go Home after play MUST be checked.")
        '
        'tbPlayTimeLeft3
        '
        Me.tbPlayTimeLeft3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPlayTimeLeft3.Location = New System.Drawing.Point(263, 130)
        Me.tbPlayTimeLeft3.Name = "tbPlayTimeLeft3"
        Me.tbPlayTimeLeft3.Size = New System.Drawing.Size(33, 22)
        Me.tbPlayTimeLeft3.TabIndex = 300
        Me.tbPlayTimeLeft3.Text = "00"
        Me.tbPlayTimeLeft3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbPlayTimeLeft3, "Delay before returning to dock.  Go Home after play MUST be checked.")
        '
        'tbPlayTimeLeft2
        '
        Me.tbPlayTimeLeft2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPlayTimeLeft2.Location = New System.Drawing.Point(263, 101)
        Me.tbPlayTimeLeft2.Name = "tbPlayTimeLeft2"
        Me.tbPlayTimeLeft2.Size = New System.Drawing.Size(33, 22)
        Me.tbPlayTimeLeft2.TabIndex = 299
        Me.tbPlayTimeLeft2.Text = "00"
        Me.tbPlayTimeLeft2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbPlayTimeLeft2, "Delay before returning to dock.  Go Home after play MUST be checked.")
        '
        'tbPlayTimeLeft9
        '
        Me.tbPlayTimeLeft9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPlayTimeLeft9.Location = New System.Drawing.Point(201, 361)
        Me.tbPlayTimeLeft9.Name = "tbPlayTimeLeft9"
        Me.tbPlayTimeLeft9.Size = New System.Drawing.Size(33, 22)
        Me.tbPlayTimeLeft9.TabIndex = 309
        Me.tbPlayTimeLeft9.Text = "00"
        Me.tbPlayTimeLeft9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbPlayTimeLeft9, "Seconds")
        '
        'tbPlayTimeLeft10
        '
        Me.tbPlayTimeLeft10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPlayTimeLeft10.Location = New System.Drawing.Point(201, 389)
        Me.tbPlayTimeLeft10.Name = "tbPlayTimeLeft10"
        Me.tbPlayTimeLeft10.Size = New System.Drawing.Size(33, 22)
        Me.tbPlayTimeLeft10.TabIndex = 308
        Me.tbPlayTimeLeft10.Text = "00"
        Me.tbPlayTimeLeft10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbPlayTimeLeft10, "Seconds")
        '
        'cbSentryRotate
        '
        Me.cbSentryRotate.AutoSize = True
        Me.cbSentryRotate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.cbSentryRotate.ForeColor = System.Drawing.Color.White
        Me.cbSentryRotate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSentryRotate.Location = New System.Drawing.Point(178, 426)
        Me.cbSentryRotate.Name = "cbSentryRotate"
        Me.cbSentryRotate.Size = New System.Drawing.Size(385, 19)
        Me.cbSentryRotate.TabIndex = 311
        Me.cbSentryRotate.Text = "Rotate Rovio while on Patrol.   Rotate Delay in Seconds."
        Me.ToolTip1.SetToolTip(Me.cbSentryRotate, "Rotate Rovio while on patrol..")
        Me.cbSentryRotate.UseVisualStyleBackColor = True
        '
        'tbRotateDelay
        '
        Me.tbRotateDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRotateDelay.Location = New System.Drawing.Point(587, 422)
        Me.tbRotateDelay.Name = "tbRotateDelay"
        Me.tbRotateDelay.Size = New System.Drawing.Size(33, 22)
        Me.tbRotateDelay.TabIndex = 312
        Me.tbRotateDelay.Text = "00"
        Me.tbRotateDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.tbRotateDelay, "Rotate Delay in Seconds.")
        '
        'btSetRotateDelay
        '
        Me.btSetRotateDelay.Location = New System.Drawing.Point(533, 422)
        Me.btSetRotateDelay.Name = "btSetRotateDelay"
        Me.btSetRotateDelay.Size = New System.Drawing.Size(48, 23)
        Me.btSetRotateDelay.TabIndex = 313
        Me.btSetRotateDelay.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.btSetRotateDelay, "Press to Save Time")
        Me.btSetRotateDelay.UseVisualStyleBackColor = True
        '
        'lblSecurityTime
        '
        Me.lblSecurityTime.AutoSize = True
        Me.lblSecurityTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecurityTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSecurityTime.Location = New System.Drawing.Point(455, 20)
        Me.lblSecurityTime.Name = "lblSecurityTime"
        Me.lblSecurityTime.Size = New System.Drawing.Size(108, 16)
        Me.lblSecurityTime.TabIndex = 266
        Me.lblSecurityTime.Text = "Current Time:  "
        '
        'tbPathToSaveVideoFile
        '
        Me.tbPathToSaveVideoFile.Location = New System.Drawing.Point(142, 451)
        Me.tbPathToSaveVideoFile.Name = "tbPathToSaveVideoFile"
        Me.tbPathToSaveVideoFile.Size = New System.Drawing.Size(250, 20)
        Me.tbPathToSaveVideoFile.TabIndex = 277
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(15, 452)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(123, 15)
        Me.Label27.TabIndex = 276
        Me.Label27.Text = "Path to save video"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(127, 308)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 49)
        Me.Label4.TabIndex = 296
        Me.Label4.Text = "Run Every Minutes"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbltime2play1
        '
        Me.lbltime2play1.AutoSize = True
        Me.lbltime2play1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.lbltime2play1.ForeColor = System.Drawing.Color.White
        Me.lbltime2play1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbltime2play1.Location = New System.Drawing.Point(599, 365)
        Me.lbltime2play1.Name = "lbltime2play1"
        Me.lbltime2play1.Size = New System.Drawing.Size(69, 15)
        Me.lbltime2play1.TabIndex = 297
        Me.lbltime2play1.Text = "time2play"
        '
        'lbltime2play2
        '
        Me.lbltime2play2.AutoSize = True
        Me.lbltime2play2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.830189!, System.Drawing.FontStyle.Bold)
        Me.lbltime2play2.ForeColor = System.Drawing.Color.White
        Me.lbltime2play2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbltime2play2.Location = New System.Drawing.Point(599, 394)
        Me.lbltime2play2.Name = "lbltime2play2"
        Me.lbltime2play2.Size = New System.Drawing.Size(69, 15)
        Me.lbltime2play2.TabIndex = 298
        Me.lbltime2play2.Text = "time2play"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(249, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 61)
        Me.Label5.TabIndex = 307
        Me.Label5.Text = "Go Home Delay MM"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(193, 304)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 55)
        Me.Label6.TabIndex = 310
        Me.Label6.Text = "Dock after Minutes"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmCalendarPath
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(742, 508)
        Me.Controls.Add(Me.btSetRotateDelay)
        Me.Controls.Add(Me.tbRotateDelay)
        Me.Controls.Add(Me.cbSentryRotate)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tbPlayTimeLeft9)
        Me.Controls.Add(Me.tbPlayTimeLeft10)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tbPlayTimeLeft1)
        Me.Controls.Add(Me.tbPlayTimeLeft8)
        Me.Controls.Add(Me.tbPlayTimeLeft7)
        Me.Controls.Add(Me.tbPlayTimeLeft6)
        Me.Controls.Add(Me.tbPlayTimeLeft5)
        Me.Controls.Add(Me.tbPlayTimeLeft4)
        Me.Controls.Add(Me.tbPlayTimeLeft3)
        Me.Controls.Add(Me.tbPlayTimeLeft2)
        Me.Controls.Add(Me.lbltime2play2)
        Me.Controls.Add(Me.lbltime2play1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbLightOn10)
        Me.Controls.Add(Me.tbMin10)
        Me.Controls.Add(Me.cbRecord10)
        Me.Controls.Add(Me.cbPlayDays10)
        Me.Controls.Add(Me.cboPaths10)
        Me.Controls.Add(Me.btDate10)
        Me.Controls.Add(Me.cbLightOn9)
        Me.Controls.Add(Me.tbMin9)
        Me.Controls.Add(Me.cbRecord9)
        Me.Controls.Add(Me.cbPlayDays9)
        Me.Controls.Add(Me.cboPaths9)
        Me.Controls.Add(Me.btDate9)
        Me.Controls.Add(Me.tbPathToSaveVideoFile)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.cbLightOn8)
        Me.Controls.Add(Me.cbLightOn7)
        Me.Controls.Add(Me.cbLightOn6)
        Me.Controls.Add(Me.cbLightOn5)
        Me.Controls.Add(Me.cbLightOn4)
        Me.Controls.Add(Me.cbLightOn3)
        Me.Controls.Add(Me.cbLightOn2)
        Me.Controls.Add(Me.cbLightOn1)
        Me.Controls.Add(Me.lblSecurityTime)
        Me.Controls.Add(Me.tbSec1)
        Me.Controls.Add(Me.tbMin1)
        Me.Controls.Add(Me.tbHour1)
        Me.Controls.Add(Me.tbSec8)
        Me.Controls.Add(Me.tbMin8)
        Me.Controls.Add(Me.tbHour8)
        Me.Controls.Add(Me.tbSec7)
        Me.Controls.Add(Me.tbMin7)
        Me.Controls.Add(Me.tbHour7)
        Me.Controls.Add(Me.tbSec6)
        Me.Controls.Add(Me.tbMin6)
        Me.Controls.Add(Me.tbHour6)
        Me.Controls.Add(Me.tbSec5)
        Me.Controls.Add(Me.tbMin5)
        Me.Controls.Add(Me.tbHour5)
        Me.Controls.Add(Me.tbSec4)
        Me.Controls.Add(Me.tbMin4)
        Me.Controls.Add(Me.tbHour4)
        Me.Controls.Add(Me.tbSec3)
        Me.Controls.Add(Me.tbMin3)
        Me.Controls.Add(Me.tbHour3)
        Me.Controls.Add(Me.tbSec2)
        Me.Controls.Add(Me.tbMin2)
        Me.Controls.Add(Me.tbHour2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbRecord8)
        Me.Controls.Add(Me.cbRecord7)
        Me.Controls.Add(Me.cbRecord6)
        Me.Controls.Add(Me.cbRecord5)
        Me.Controls.Add(Me.cbRecord4)
        Me.Controls.Add(Me.cbRecord3)
        Me.Controls.Add(Me.cbRecord2)
        Me.Controls.Add(Me.cbRecord1)
        Me.Controls.Add(Me.cbPlayDays8)
        Me.Controls.Add(Me.cbPlayDays7)
        Me.Controls.Add(Me.cbPlayDays6)
        Me.Controls.Add(Me.cbPlayDays5)
        Me.Controls.Add(Me.cbPlayDays4)
        Me.Controls.Add(Me.cbPlayDays3)
        Me.Controls.Add(Me.cbPlayDays2)
        Me.Controls.Add(Me.cbPlayDays1)
        Me.Controls.Add(Me.cbGoHome)
        Me.Controls.Add(Me.lbPathtoPlay)
        Me.Controls.Add(Me.lbNumofDays)
        Me.Controls.Add(Me.lbTime)
        Me.Controls.Add(Me.numDaysToPlay8)
        Me.Controls.Add(Me.numDaysToPlay7)
        Me.Controls.Add(Me.numDaysToPlay6)
        Me.Controls.Add(Me.numDaysToPlay5)
        Me.Controls.Add(Me.numDaysToPlay4)
        Me.Controls.Add(Me.numDaysToPlay2)
        Me.Controls.Add(Me.numDaysToPlay1)
        Me.Controls.Add(Me.numDaysToPlay3)
        Me.Controls.Add(Me.cboPaths8)
        Me.Controls.Add(Me.cboPaths7)
        Me.Controls.Add(Me.cboPaths6)
        Me.Controls.Add(Me.cboPaths5)
        Me.Controls.Add(Me.cboPaths4)
        Me.Controls.Add(Me.cboPaths3)
        Me.Controls.Add(Me.cboPaths2)
        Me.Controls.Add(Me.cboPaths1)
        Me.Controls.Add(Me.btDate8)
        Me.Controls.Add(Me.btDate7)
        Me.Controls.Add(Me.btDate6)
        Me.Controls.Add(Me.btDate5)
        Me.Controls.Add(Me.btDate4)
        Me.Controls.Add(Me.btDate3)
        Me.Controls.Add(Me.btDate2)
        Me.Controls.Add(Me.btDate1)
        Me.Name = "frmCalendarPath"
        Me.Text = "Rovio Sentry"
        Me.ToolTip1.SetToolTip(Me, "Program Rovio to Play paths at requested time")
        CType(Me.numDaysToPlay3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDaysToPlay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDaysToPlay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDaysToPlay4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDaysToPlay5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDaysToPlay6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDaysToPlay7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDaysToPlay8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
