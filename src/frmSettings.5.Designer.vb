Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.ToolTip1.SetToolTip(Me.tbSq8P3, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq8P2
        '
        Me.tbSq8P2.Location = New System.Drawing.Point(280, 378)
        Me.tbSq8P2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq8P2.Name = "tbSq8P2"
        Me.tbSq8P2.Size = New System.Drawing.Size(23, 22)
        Me.tbSq8P2.TabIndex = 206
        Me.ToolTip1.SetToolTip(Me.tbSq8P2, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq8P1
        '
        Me.tbSq8P1.Location = New System.Drawing.Point(248, 378)
        Me.tbSq8P1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq8P1.Name = "tbSq8P1"
        Me.tbSq8P1.Size = New System.Drawing.Size(23, 22)
        Me.tbSq8P1.TabIndex = 205
        Me.ToolTip1.SetToolTip(Me.tbSq8P1, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq7P16
        '
        Me.tbSq7P16.Location = New System.Drawing.Point(728, 346)
        Me.tbSq7P16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq7P16.Name = "tbSq7P16"
        Me.tbSq7P16.Size = New System.Drawing.Size(23, 22)
        Me.tbSq7P16.TabIndex = 204
        Me.ToolTip1.SetToolTip(Me.tbSq7P16, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq7P15
        '
        Me.tbSq7P15.Location = New System.Drawing.Point(696, 346)
        Me.tbSq7P15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq7P15.Name = "tbSq7P15"
        Me.tbSq7P15.Size = New System.Drawing.Size(23, 22)
        Me.tbSq7P15.TabIndex = 203
        Me.ToolTip1.SetToolTip(Me.tbSq7P15, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq7P14
        '
        Me.tbSq7P14.Location = New System.Drawing.Point(664, 346)
        Me.tbSq7P14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq7P14.Name = "tbSq7P14"
        Me.tbSq7P14.Size = New System.Drawing.Size(23, 22)
        Me.tbSq7P14.TabIndex = 202
        Me.ToolTip1.SetToolTip(Me.tbSq7P14, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq7P13
        '
        Me.tbSq7P13.Location = New System.Drawing.Point(632, 346)
        Me.tbSq7P13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq7P13.Name = "tbSq7P13"
        Me.tbSq7P13.Size = New System.Drawing.Size(23, 22)
        Me.tbSq7P13.TabIndex = 201
        Me.ToolTip1.SetToolTip(Me.tbSq7P13, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq7P12
        '
        Me.tbSq7P12.Location = New System.Drawing.Point(600, 346)
        Me.tbSq7P12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq7P12.Name = "tbSq7P12"
        Me.tbSq7P12.Size = New System.Drawing.Size(23, 22)
        Me.tbSq7P12.TabIndex = 200
        Me.ToolTip1.SetToolTip(Me.tbSq7P12, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq7P11
        '
        Me.tbSq7P11.Location = New System.Drawing.Point(568, 346)
        Me.tbSq7P11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq7P11.Name = "tbSq7P11"
        Me.tbSq7P11.Size = New System.Drawing.Size(23, 22)
        Me.tbSq7P11.TabIndex = 199
        Me.ToolTip1.SetToolTip(Me.tbSq7P11, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq7P10
        '
        Me.tbSq7P10.Location = New System.Drawing.Point(536, 346)
        Me.tbSq7P10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq7P10.Name = "tbSq7P10"
        Me.tbSq7P10.Size = New System.Drawing.Size(23, 22)
        Me.tbSq7P10.TabIndex = 198
        Me.ToolTip1.SetToolTip(Me.tbSq7P10, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq7P9
        '
        Me.tbSq7P9.Location = New System.Drawing.Point(504, 346)
        Me.tbSq7P9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq7P9.Name = "tbSq7P9"
        Me.tbSq7P9.Size = New System.Drawing.Size(23, 22)
        Me.tbSq7P9.TabIndex = 197
        Me.ToolTip1.SetToolTip(Me.tbSq7P9, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq7P8
        '
        Me.tbSq7P8.Location = New System.Drawing.Point(472, 346)
        Me.tbSq7P8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq7P8.Name = "tbSq7P8"
        Me.tbSq7P8.Size = New System.Drawing.Size(23, 22)
        Me.tbSq7P8.TabIndex = 196
        Me.ToolTip1.SetToolTip(Me.tbSq7P8, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq7P7
        '
        Me.tbSq7P7.Location = New System.Drawing.Point(440, 346)
        Me.tbSq7P7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq7P7.Name = "tbSq7P7"
        Me.tbSq7P7.Size = New System.Drawing.Size(23, 22)
        Me.tbSq7P7.TabIndex = 195
        Me.ToolTip1.SetToolTip(Me.tbSq7P7, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq7P6
        '
        Me.tbSq7P6.Location = New System.Drawing.Point(408, 346)
        Me.tbSq7P6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq7P6.Name = "tbSq7P6"
        Me.tbSq7P6.Size = New System.Drawing.Size(23, 22)
        Me.tbSq7P6.TabIndex = 194
        '
        'tbSq7P5
        '
        Me.tbSq7P5.Location = New System.Drawing.Point(376, 346)
        Me.tbSq7P5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq7P5.Name = "tbSq7P5"
        Me.tbSq7P5.Size = New System.Drawing.Size(23, 22)
        Me.tbSq7P5.TabIndex = 193
        '
        'tbSq7P4
        '
        Me.tbSq7P4.Location = New System.Drawing.Point(344, 346)
        Me.tbSq7P4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq7P4.Name = "tbSq7P4"
        Me.tbSq7P4.Size = New System.Drawing.Size(23, 22)
        Me.tbSq7P4.TabIndex = 192
        Me.ToolTip1.SetToolTip(Me.tbSq7P4, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq7P3
        '
        Me.tbSq7P3.Location = New System.Drawing.Point(312, 346)
        Me.tbSq7P3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq7P3.Name = "tbSq7P3"
        Me.tbSq7P3.Size = New System.Drawing.Size(23, 22)
        Me.tbSq7P3.TabIndex = 191
        Me.ToolTip1.SetToolTip(Me.tbSq7P3, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq7P2
        '
        Me.tbSq7P2.Location = New System.Drawing.Point(280, 346)
        Me.tbSq7P2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq7P2.Name = "tbSq7P2"
        Me.tbSq7P2.Size = New System.Drawing.Size(23, 22)
        Me.tbSq7P2.TabIndex = 190
        Me.ToolTip1.SetToolTip(Me.tbSq7P2, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq7P1
        '
        Me.tbSq7P1.Location = New System.Drawing.Point(248, 346)
        Me.tbSq7P1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq7P1.Name = "tbSq7P1"
        Me.tbSq7P1.Size = New System.Drawing.Size(23, 22)
        Me.tbSq7P1.TabIndex = 189
        Me.ToolTip1.SetToolTip(Me.tbSq7P1, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq6P16
        '
        Me.tbSq6P16.Location = New System.Drawing.Point(728, 314)
        Me.tbSq6P16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq6P16.Name = "tbSq6P16"
        Me.tbSq6P16.Size = New System.Drawing.Size(23, 22)
        Me.tbSq6P16.TabIndex = 188
        Me.ToolTip1.SetToolTip(Me.tbSq6P16, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq6P15
        '
        Me.tbSq6P15.Location = New System.Drawing.Point(696, 314)
        Me.tbSq6P15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq6P15.Name = "tbSq6P15"
        Me.tbSq6P15.Size = New System.Drawing.Size(23, 22)
        Me.tbSq6P15.TabIndex = 187
        Me.ToolTip1.SetToolTip(Me.tbSq6P15, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq6P14
        '
        Me.tbSq6P14.Location = New System.Drawing.Point(664, 314)
        Me.tbSq6P14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq6P14.Name = "tbSq6P14"
        Me.tbSq6P14.Size = New System.Drawing.Size(23, 22)
        Me.tbSq6P14.TabIndex = 186
        Me.ToolTip1.SetToolTip(Me.tbSq6P14, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq6P13
        '
        Me.tbSq6P13.Location = New System.Drawing.Point(632, 314)
        Me.tbSq6P13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq6P13.Name = "tbSq6P13"
        Me.tbSq6P13.Size = New System.Drawing.Size(23, 22)
        Me.tbSq6P13.TabIndex = 185
        Me.ToolTip1.SetToolTip(Me.tbSq6P13, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq6P12
        '
        Me.tbSq6P12.Location = New System.Drawing.Point(600, 314)
        Me.tbSq6P12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq6P12.Name = "tbSq6P12"
        Me.tbSq6P12.Size = New System.Drawing.Size(23, 22)
        Me.tbSq6P12.TabIndex = 184
        Me.ToolTip1.SetToolTip(Me.tbSq6P12, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq6P11
        '
        Me.tbSq6P11.Location = New System.Drawing.Point(568, 314)
        Me.tbSq6P11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq6P11.Name = "tbSq6P11"
        Me.tbSq6P11.Size = New System.Drawing.Size(23, 22)
        Me.tbSq6P11.TabIndex = 183
        Me.ToolTip1.SetToolTip(Me.tbSq6P11, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq6P10
        '
        Me.tbSq6P10.Location = New System.Drawing.Point(536, 314)
        Me.tbSq6P10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq6P10.Name = "tbSq6P10"
        Me.tbSq6P10.Size = New System.Drawing.Size(23, 22)
        Me.tbSq6P10.TabIndex = 182
        Me.ToolTip1.SetToolTip(Me.tbSq6P10, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq6P9
        '
        Me.tbSq6P9.Location = New System.Drawing.Point(504, 314)
        Me.tbSq6P9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq6P9.Name = "tbSq6P9"
        Me.tbSq6P9.Size = New System.Drawing.Size(23, 22)
        Me.tbSq6P9.TabIndex = 181
        Me.ToolTip1.SetToolTip(Me.tbSq6P9, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq6P8
        '
        Me.tbSq6P8.Location = New System.Drawing.Point(472, 314)
        Me.tbSq6P8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq6P8.Name = "tbSq6P8"
        Me.tbSq6P8.Size = New System.Drawing.Size(23, 22)
        Me.tbSq6P8.TabIndex = 180
        Me.ToolTip1.SetToolTip(Me.tbSq6P8, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq6P7
        '
        Me.tbSq6P7.Location = New System.Drawing.Point(440, 314)
        Me.tbSq6P7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq6P7.Name = "tbSq6P7"
        Me.tbSq6P7.Size = New System.Drawing.Size(23, 22)
        Me.tbSq6P7.TabIndex = 179
        Me.ToolTip1.SetToolTip(Me.tbSq6P7, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq6P6
        '
        Me.tbSq6P6.Location = New System.Drawing.Point(408, 314)
        Me.tbSq6P6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq6P6.Name = "tbSq6P6"
        Me.tbSq6P6.Size = New System.Drawing.Size(23, 22)
        Me.tbSq6P6.TabIndex = 178
        '
        'tbSq6P5
        '
        Me.tbSq6P5.Location = New System.Drawing.Point(376, 314)
        Me.tbSq6P5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq6P5.Name = "tbSq6P5"
        Me.tbSq6P5.Size = New System.Drawing.Size(23, 22)
        Me.tbSq6P5.TabIndex = 177
        '
        'tbSq6P4
        '
        Me.tbSq6P4.Location = New System.Drawing.Point(344, 314)
        Me.tbSq6P4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq6P4.Name = "tbSq6P4"
        Me.tbSq6P4.Size = New System.Drawing.Size(23, 22)
        Me.tbSq6P4.TabIndex = 176
        Me.ToolTip1.SetToolTip(Me.tbSq6P4, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq6P3
        '
        Me.tbSq6P3.Location = New System.Drawing.Point(312, 314)
        Me.tbSq6P3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq6P3.Name = "tbSq6P3"
        Me.tbSq6P3.Size = New System.Drawing.Size(23, 22)
        Me.tbSq6P3.TabIndex = 175
        Me.ToolTip1.SetToolTip(Me.tbSq6P3, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq6P2
        '
        Me.tbSq6P2.Location = New System.Drawing.Point(280, 314)
        Me.tbSq6P2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq6P2.Name = "tbSq6P2"
        Me.tbSq6P2.Size = New System.Drawing.Size(23, 22)
        Me.tbSq6P2.TabIndex = 174
        Me.ToolTip1.SetToolTip(Me.tbSq6P2, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq6P1
        '
        Me.tbSq6P1.Location = New System.Drawing.Point(248, 314)
        Me.tbSq6P1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq6P1.Name = "tbSq6P1"
        Me.tbSq6P1.Size = New System.Drawing.Size(23, 22)
        Me.tbSq6P1.TabIndex = 173
        Me.ToolTip1.SetToolTip(Me.tbSq6P1, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq5P16
        '
        Me.tbSq5P16.Location = New System.Drawing.Point(728, 282)
        Me.tbSq5P16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq5P16.Name = "tbSq5P16"
        Me.tbSq5P16.Size = New System.Drawing.Size(23, 22)
        Me.tbSq5P16.TabIndex = 172
        Me.ToolTip1.SetToolTip(Me.tbSq5P16, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq5P15
        '
        Me.tbSq5P15.Location = New System.Drawing.Point(696, 282)
        Me.tbSq5P15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq5P15.Name = "tbSq5P15"
        Me.tbSq5P15.Size = New System.Drawing.Size(23, 22)
        Me.tbSq5P15.TabIndex = 171
        Me.ToolTip1.SetToolTip(Me.tbSq5P15, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq5P14
        '
        Me.tbSq5P14.Location = New System.Drawing.Point(664, 282)
        Me.tbSq5P14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq5P14.Name = "tbSq5P14"
        Me.tbSq5P14.Size = New System.Drawing.Size(23, 22)
        Me.tbSq5P14.TabIndex = 170
        Me.ToolTip1.SetToolTip(Me.tbSq5P14, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq5P13
        '
        Me.tbSq5P13.Location = New System.Drawing.Point(632, 282)
        Me.tbSq5P13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq5P13.Name = "tbSq5P13"
        Me.tbSq5P13.Size = New System.Drawing.Size(23, 22)
        Me.tbSq5P13.TabIndex = 169
        Me.ToolTip1.SetToolTip(Me.tbSq5P13, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq5P12
        '
        Me.tbSq5P12.Location = New System.Drawing.Point(600, 282)
        Me.tbSq5P12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq5P12.Name = "tbSq5P12"
        Me.tbSq5P12.Size = New System.Drawing.Size(23, 22)
        Me.tbSq5P12.TabIndex = 168
        Me.ToolTip1.SetToolTip(Me.tbSq5P12, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq5P11
        '
        Me.tbSq5P11.Location = New System.Drawing.Point(568, 282)
        Me.tbSq5P11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq5P11.Name = "tbSq5P11"
        Me.tbSq5P11.Size = New System.Drawing.Size(23, 22)
        Me.tbSq5P11.TabIndex = 167
        Me.ToolTip1.SetToolTip(Me.tbSq5P11, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq5P10
        '
        Me.tbSq5P10.Location = New System.Drawing.Point(536, 282)
        Me.tbSq5P10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq5P10.Name = "tbSq5P10"
        Me.tbSq5P10.Size = New System.Drawing.Size(23, 22)
        Me.tbSq5P10.TabIndex = 166
        Me.ToolTip1.SetToolTip(Me.tbSq5P10, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq5P9
        '
        Me.tbSq5P9.Location = New System.Drawing.Point(504, 282)
        Me.tbSq5P9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq5P9.Name = "tbSq5P9"
        Me.tbSq5P9.Size = New System.Drawing.Size(23, 22)
        Me.tbSq5P9.TabIndex = 165
        Me.ToolTip1.SetToolTip(Me.tbSq5P9, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq5P8
        '
        Me.tbSq5P8.Location = New System.Drawing.Point(472, 282)
        Me.tbSq5P8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq5P8.Name = "tbSq5P8"
        Me.tbSq5P8.Size = New System.Drawing.Size(23, 22)
        Me.tbSq5P8.TabIndex = 164
        Me.ToolTip1.SetToolTip(Me.tbSq5P8, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq5P7
        '
        Me.tbSq5P7.Location = New System.Drawing.Point(440, 282)
        Me.tbSq5P7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq5P7.Name = "tbSq5P7"
        Me.tbSq5P7.Size = New System.Drawing.Size(23, 22)
        Me.tbSq5P7.TabIndex = 163
        Me.ToolTip1.SetToolTip(Me.tbSq5P7, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq5P6
        '
        Me.tbSq5P6.Location = New System.Drawing.Point(408, 282)
        Me.tbSq5P6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq5P6.Name = "tbSq5P6"
        Me.tbSq5P6.Size = New System.Drawing.Size(23, 22)
        Me.tbSq5P6.TabIndex = 162
        '
        'tbSq5P5
        '
        Me.tbSq5P5.Location = New System.Drawing.Point(376, 282)
        Me.tbSq5P5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq5P5.Name = "tbSq5P5"
        Me.tbSq5P5.Size = New System.Drawing.Size(23, 22)
        Me.tbSq5P5.TabIndex = 161
        '
        'tbSq5P4
        '
        Me.tbSq5P4.Location = New System.Drawing.Point(344, 282)
        Me.tbSq5P4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq5P4.Name = "tbSq5P4"
        Me.tbSq5P4.Size = New System.Drawing.Size(23, 22)
        Me.tbSq5P4.TabIndex = 160
        Me.ToolTip1.SetToolTip(Me.tbSq5P4, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq5P3
        '
        Me.tbSq5P3.Location = New System.Drawing.Point(312, 282)
        Me.tbSq5P3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq5P3.Name = "tbSq5P3"
        Me.tbSq5P3.Size = New System.Drawing.Size(23, 22)
        Me.tbSq5P3.TabIndex = 159
        Me.ToolTip1.SetToolTip(Me.tbSq5P3, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq5P2
        '
        Me.tbSq5P2.Location = New System.Drawing.Point(280, 282)
        Me.tbSq5P2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq5P2.Name = "tbSq5P2"
        Me.tbSq5P2.Size = New System.Drawing.Size(23, 22)
        Me.tbSq5P2.TabIndex = 158
        Me.ToolTip1.SetToolTip(Me.tbSq5P2, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq5P1
        '
        Me.tbSq5P1.Location = New System.Drawing.Point(248, 282)
        Me.tbSq5P1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq5P1.Name = "tbSq5P1"
        Me.tbSq5P1.Size = New System.Drawing.Size(23, 22)
        Me.tbSq5P1.TabIndex = 157
        Me.ToolTip1.SetToolTip(Me.tbSq5P1, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq4P16
        '
        Me.tbSq4P16.Location = New System.Drawing.Point(728, 250)
        Me.tbSq4P16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq4P16.Name = "tbSq4P16"
        Me.tbSq4P16.Size = New System.Drawing.Size(23, 22)
        Me.tbSq4P16.TabIndex = 156
        Me.ToolTip1.SetToolTip(Me.tbSq4P16, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq4P15
        '
        Me.tbSq4P15.Location = New System.Drawing.Point(696, 250)
        Me.tbSq4P15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq4P15.Name = "tbSq4P15"
        Me.tbSq4P15.Size = New System.Drawing.Size(23, 22)
        Me.tbSq4P15.TabIndex = 155
        Me.ToolTip1.SetToolTip(Me.tbSq4P15, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq4P14
        '
        Me.tbSq4P14.Location = New System.Drawing.Point(664, 250)
        Me.tbSq4P14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq4P14.Name = "tbSq4P14"
        Me.tbSq4P14.Size = New System.Drawing.Size(23, 22)
        Me.tbSq4P14.TabIndex = 154
        Me.ToolTip1.SetToolTip(Me.tbSq4P14, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq4P13
        '
        Me.tbSq4P13.Location = New System.Drawing.Point(632, 250)
        Me.tbSq4P13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq4P13.Name = "tbSq4P13"
        Me.tbSq4P13.Size = New System.Drawing.Size(23, 22)
        Me.tbSq4P13.TabIndex = 153
        Me.ToolTip1.SetToolTip(Me.tbSq4P13, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq4P12
        '
        Me.tbSq4P12.Location = New System.Drawing.Point(600, 250)
        Me.tbSq4P12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq4P12.Name = "tbSq4P12"
        Me.tbSq4P12.Size = New System.Drawing.Size(23, 22)
        Me.tbSq4P12.TabIndex = 152
        Me.ToolTip1.SetToolTip(Me.tbSq4P12, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq4P11
        '
        Me.tbSq4P11.Location = New System.Drawing.Point(568, 250)
        Me.tbSq4P11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq4P11.Name = "tbSq4P11"
        Me.tbSq4P11.Size = New System.Drawing.Size(23, 22)
        Me.tbSq4P11.TabIndex = 151
        Me.ToolTip1.SetToolTip(Me.tbSq4P11, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq4P10
        '
        Me.tbSq4P10.Location = New System.Drawing.Point(536, 250)
        Me.tbSq4P10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq4P10.Name = "tbSq4P10"
        Me.tbSq4P10.Size = New System.Drawing.Size(23, 22)
        Me.tbSq4P10.TabIndex = 150
        Me.ToolTip1.SetToolTip(Me.tbSq4P10, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq4P9
        '
        Me.tbSq4P9.Location = New System.Drawing.Point(504, 250)
        Me.tbSq4P9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq4P9.Name = "tbSq4P9"
        Me.tbSq4P9.Size = New System.Drawing.Size(23, 22)
        Me.tbSq4P9.TabIndex = 149
        Me.ToolTip1.SetToolTip(Me.tbSq4P9, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq4P8
        '
        Me.tbSq4P8.Location = New System.Drawing.Point(472, 250)
        Me.tbSq4P8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq4P8.Name = "tbSq4P8"
        Me.tbSq4P8.Size = New System.Drawing.Size(23, 22)
        Me.tbSq4P8.TabIndex = 148
        Me.ToolTip1.SetToolTip(Me.tbSq4P8, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq4P7
        '
        Me.tbSq4P7.Location = New System.Drawing.Point(440, 250)
        Me.tbSq4P7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq4P7.Name = "tbSq4P7"
        Me.tbSq4P7.Size = New System.Drawing.Size(23, 22)
        Me.tbSq4P7.TabIndex = 147
        Me.ToolTip1.SetToolTip(Me.tbSq4P7, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq4P6
        '
        Me.tbSq4P6.Location = New System.Drawing.Point(408, 250)
        Me.tbSq4P6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq4P6.Name = "tbSq4P6"
        Me.tbSq4P6.Size = New System.Drawing.Size(23, 22)
        Me.tbSq4P6.TabIndex = 146
        '
        'tbSq4P5
        '
        Me.tbSq4P5.Location = New System.Drawing.Point(376, 250)
        Me.tbSq4P5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq4P5.Name = "tbSq4P5"
        Me.tbSq4P5.Size = New System.Drawing.Size(23, 22)
        Me.tbSq4P5.TabIndex = 145
        '
        'tbSq4P4
        '
        Me.tbSq4P4.Location = New System.Drawing.Point(344, 250)
        Me.tbSq4P4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq4P4.Name = "tbSq4P4"
        Me.tbSq4P4.Size = New System.Drawing.Size(23, 22)
        Me.tbSq4P4.TabIndex = 144
        Me.ToolTip1.SetToolTip(Me.tbSq4P4, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq4P3
        '
        Me.tbSq4P3.Location = New System.Drawing.Point(312, 250)
        Me.tbSq4P3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq4P3.Name = "tbSq4P3"
        Me.tbSq4P3.Size = New System.Drawing.Size(23, 22)
        Me.tbSq4P3.TabIndex = 143
        Me.ToolTip1.SetToolTip(Me.tbSq4P3, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq4P2
        '
        Me.tbSq4P2.Location = New System.Drawing.Point(280, 250)
        Me.tbSq4P2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq4P2.Name = "tbSq4P2"
        Me.tbSq4P2.Size = New System.Drawing.Size(23, 22)
        Me.tbSq4P2.TabIndex = 142
        Me.ToolTip1.SetToolTip(Me.tbSq4P2, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq4P1
        '
        Me.tbSq4P1.Location = New System.Drawing.Point(248, 250)
        Me.tbSq4P1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq4P1.Name = "tbSq4P1"
        Me.tbSq4P1.Size = New System.Drawing.Size(23, 22)
        Me.tbSq4P1.TabIndex = 141
        Me.ToolTip1.SetToolTip(Me.tbSq4P1, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq3P16
        '
        Me.tbSq3P16.Location = New System.Drawing.Point(728, 218)
        Me.tbSq3P16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq3P16.Name = "tbSq3P16"
        Me.tbSq3P16.Size = New System.Drawing.Size(23, 22)
        Me.tbSq3P16.TabIndex = 140
        Me.ToolTip1.SetToolTip(Me.tbSq3P16, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq3P15
        '
        Me.tbSq3P15.Location = New System.Drawing.Point(696, 218)
        Me.tbSq3P15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq3P15.Name = "tbSq3P15"
        Me.tbSq3P15.Size = New System.Drawing.Size(23, 22)
        Me.tbSq3P15.TabIndex = 139
        Me.ToolTip1.SetToolTip(Me.tbSq3P15, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq3P14
        '
        Me.tbSq3P14.Location = New System.Drawing.Point(664, 218)
        Me.tbSq3P14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq3P14.Name = "tbSq3P14"
        Me.tbSq3P14.Size = New System.Drawing.Size(23, 22)
        Me.tbSq3P14.TabIndex = 138
        Me.ToolTip1.SetToolTip(Me.tbSq3P14, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq3P13
        '
        Me.tbSq3P13.Location = New System.Drawing.Point(632, 218)
        Me.tbSq3P13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq3P13.Name = "tbSq3P13"
        Me.tbSq3P13.Size = New System.Drawing.Size(23, 22)
        Me.tbSq3P13.TabIndex = 137
        Me.ToolTip1.SetToolTip(Me.tbSq3P13, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq3P12
        '
        Me.tbSq3P12.Location = New System.Drawing.Point(600, 218)
        Me.tbSq3P12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq3P12.Name = "tbSq3P12"
        Me.tbSq3P12.Size = New System.Drawing.Size(23, 22)
        Me.tbSq3P12.TabIndex = 136
        Me.ToolTip1.SetToolTip(Me.tbSq3P12, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq3P11
        '
        Me.tbSq3P11.Location = New System.Drawing.Point(568, 218)
        Me.tbSq3P11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq3P11.Name = "tbSq3P11"
        Me.tbSq3P11.Size = New System.Drawing.Size(23, 22)
        Me.tbSq3P11.TabIndex = 135
        Me.ToolTip1.SetToolTip(Me.tbSq3P11, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq3P10
        '
        Me.tbSq3P10.Location = New System.Drawing.Point(536, 218)
        Me.tbSq3P10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq3P10.Name = "tbSq3P10"
        Me.tbSq3P10.Size = New System.Drawing.Size(23, 22)
        Me.tbSq3P10.TabIndex = 134
        Me.ToolTip1.SetToolTip(Me.tbSq3P10, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq3P9
        '
        Me.tbSq3P9.Location = New System.Drawing.Point(504, 218)
        Me.tbSq3P9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq3P9.Name = "tbSq3P9"
        Me.tbSq3P9.Size = New System.Drawing.Size(23, 22)
        Me.tbSq3P9.TabIndex = 133
        Me.ToolTip1.SetToolTip(Me.tbSq3P9, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq3P8
        '
        Me.tbSq3P8.Location = New System.Drawing.Point(472, 218)
        Me.tbSq3P8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq3P8.Name = "tbSq3P8"
        Me.tbSq3P8.Size = New System.Drawing.Size(23, 22)
        Me.tbSq3P8.TabIndex = 132
        Me.ToolTip1.SetToolTip(Me.tbSq3P8, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq3P7
        '
        Me.tbSq3P7.Location = New System.Drawing.Point(440, 218)
        Me.tbSq3P7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq3P7.Name = "tbSq3P7"
        Me.tbSq3P7.Size = New System.Drawing.Size(23, 22)
        Me.tbSq3P7.TabIndex = 131
        Me.ToolTip1.SetToolTip(Me.tbSq3P7, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq3P6
        '
        Me.tbSq3P6.Location = New System.Drawing.Point(408, 218)
        Me.tbSq3P6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq3P6.Name = "tbSq3P6"
        Me.tbSq3P6.Size = New System.Drawing.Size(23, 22)
        Me.tbSq3P6.TabIndex = 130
        '
        'tbSq3P5
        '
        Me.tbSq3P5.Location = New System.Drawing.Point(376, 218)
        Me.tbSq3P5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq3P5.Name = "tbSq3P5"
        Me.tbSq3P5.Size = New System.Drawing.Size(23, 22)
        Me.tbSq3P5.TabIndex = 129
        '
        'tbSq3P4
        '
        Me.tbSq3P4.Location = New System.Drawing.Point(344, 218)
        Me.tbSq3P4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq3P4.Name = "tbSq3P4"
        Me.tbSq3P4.Size = New System.Drawing.Size(23, 22)
        Me.tbSq3P4.TabIndex = 128
        Me.ToolTip1.SetToolTip(Me.tbSq3P4, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq3P3
        '
        Me.tbSq3P3.Location = New System.Drawing.Point(312, 218)
        Me.tbSq3P3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq3P3.Name = "tbSq3P3"
        Me.tbSq3P3.Size = New System.Drawing.Size(23, 22)
        Me.tbSq3P3.TabIndex = 127
        Me.ToolTip1.SetToolTip(Me.tbSq3P3, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq3P2
        '
        Me.tbSq3P2.Location = New System.Drawing.Point(280, 218)
        Me.tbSq3P2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq3P2.Name = "tbSq3P2"
        Me.tbSq3P2.Size = New System.Drawing.Size(23, 22)
        Me.tbSq3P2.TabIndex = 126
        Me.ToolTip1.SetToolTip(Me.tbSq3P2, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq3P1
        '
        Me.tbSq3P1.Location = New System.Drawing.Point(248, 218)
        Me.tbSq3P1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq3P1.Name = "tbSq3P1"
        Me.tbSq3P1.Size = New System.Drawing.Size(23, 22)
        Me.tbSq3P1.TabIndex = 125
        Me.ToolTip1.SetToolTip(Me.tbSq3P1, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'cbBlueLightsON
        '
        Me.cbBlueLightsON.AutoSize = True
        Me.cbBlueLightsON.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cbBlueLightsON.ForeColor = System.Drawing.Color.White
        Me.cbBlueLightsON.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbBlueLightsON.Location = New System.Drawing.Point(435, 49)
        Me.cbBlueLightsON.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbBlueLightsON.Name = "cbBlueLightsON"
        Me.cbBlueLightsON.Size = New System.Drawing.Size(230, 29)
        Me.cbBlueLightsON.TabIndex = 124
        Me.cbBlueLightsON.Text = "Turn ON Blue Lights"
        Me.cbBlueLightsON.UseVisualStyleBackColor = True
        '
        'cbBlueLights
        '
        Me.cbBlueLights.AutoSize = True
        Me.cbBlueLights.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cbBlueLights.ForeColor = System.Drawing.Color.White
        Me.cbBlueLights.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbBlueLights.Location = New System.Drawing.Point(435, 23)
        Me.cbBlueLights.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbBlueLights.Name = "cbBlueLights"
        Me.cbBlueLights.Size = New System.Drawing.Size(241, 29)
        Me.cbBlueLights.TabIndex = 123
        Me.cbBlueLights.Text = "Turn OFF Blue Lights"
        Me.cbBlueLights.UseVisualStyleBackColor = True
        '
        'tbSq2P16
        '
        Me.tbSq2P16.Location = New System.Drawing.Point(728, 186)
        Me.tbSq2P16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq2P16.Name = "tbSq2P16"
        Me.tbSq2P16.Size = New System.Drawing.Size(23, 22)
        Me.tbSq2P16.TabIndex = 121
        Me.ToolTip1.SetToolTip(Me.tbSq2P16, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq2P15
        '
        Me.tbSq2P15.Location = New System.Drawing.Point(696, 186)
        Me.tbSq2P15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq2P15.Name = "tbSq2P15"
        Me.tbSq2P15.Size = New System.Drawing.Size(23, 22)
        Me.tbSq2P15.TabIndex = 120
        Me.ToolTip1.SetToolTip(Me.tbSq2P15, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq2P14
        '
        Me.tbSq2P14.Location = New System.Drawing.Point(664, 186)
        Me.tbSq2P14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq2P14.Name = "tbSq2P14"
        Me.tbSq2P14.Size = New System.Drawing.Size(23, 22)
        Me.tbSq2P14.TabIndex = 119
        Me.ToolTip1.SetToolTip(Me.tbSq2P14, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq2P13
        '
        Me.tbSq2P13.Location = New System.Drawing.Point(632, 186)
        Me.tbSq2P13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq2P13.Name = "tbSq2P13"
        Me.tbSq2P13.Size = New System.Drawing.Size(23, 22)
        Me.tbSq2P13.TabIndex = 118
        Me.ToolTip1.SetToolTip(Me.tbSq2P13, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq2P12
        '
        Me.tbSq2P12.Location = New System.Drawing.Point(600, 186)
        Me.tbSq2P12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq2P12.Name = "tbSq2P12"
        Me.tbSq2P12.Size = New System.Drawing.Size(23, 22)
        Me.tbSq2P12.TabIndex = 117
        Me.ToolTip1.SetToolTip(Me.tbSq2P12, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq2P11
        '
        Me.tbSq2P11.Location = New System.Drawing.Point(568, 186)
        Me.tbSq2P11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq2P11.Name = "tbSq2P11"
        Me.tbSq2P11.Size = New System.Drawing.Size(23, 22)
        Me.tbSq2P11.TabIndex = 116
        Me.ToolTip1.SetToolTip(Me.tbSq2P11, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq2P10
        '
        Me.tbSq2P10.Location = New System.Drawing.Point(536, 186)
        Me.tbSq2P10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq2P10.Name = "tbSq2P10"
        Me.tbSq2P10.Size = New System.Drawing.Size(23, 22)
        Me.tbSq2P10.TabIndex = 115
        Me.ToolTip1.SetToolTip(Me.tbSq2P10, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq2P9
        '
        Me.tbSq2P9.Location = New System.Drawing.Point(504, 186)
        Me.tbSq2P9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq2P9.Name = "tbSq2P9"
        Me.tbSq2P9.Size = New System.Drawing.Size(23, 22)
        Me.tbSq2P9.TabIndex = 114
        Me.ToolTip1.SetToolTip(Me.tbSq2P9, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq2P8
        '
        Me.tbSq2P8.Location = New System.Drawing.Point(472, 186)
        Me.tbSq2P8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq2P8.Name = "tbSq2P8"
        Me.tbSq2P8.Size = New System.Drawing.Size(23, 22)
        Me.tbSq2P8.TabIndex = 113
        Me.ToolTip1.SetToolTip(Me.tbSq2P8, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq2P7
        '
        Me.tbSq2P7.Location = New System.Drawing.Point(440, 186)
        Me.tbSq2P7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq2P7.Name = "tbSq2P7"
        Me.tbSq2P7.Size = New System.Drawing.Size(23, 22)
        Me.tbSq2P7.TabIndex = 112
        Me.ToolTip1.SetToolTip(Me.tbSq2P7, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq2P6
        '
        Me.tbSq2P6.Location = New System.Drawing.Point(408, 186)
        Me.tbSq2P6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq2P6.Name = "tbSq2P6"
        Me.tbSq2P6.Size = New System.Drawing.Size(23, 22)
        Me.tbSq2P6.TabIndex = 111
        '
        'tbSq2P5
        '
        Me.tbSq2P5.Location = New System.Drawing.Point(376, 186)
        Me.tbSq2P5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq2P5.Name = "tbSq2P5"
        Me.tbSq2P5.Size = New System.Drawing.Size(23, 22)
        Me.tbSq2P5.TabIndex = 110
        '
        'tbSq2P4
        '
        Me.tbSq2P4.Location = New System.Drawing.Point(344, 186)
        Me.tbSq2P4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq2P4.Name = "tbSq2P4"
        Me.tbSq2P4.Size = New System.Drawing.Size(23, 22)
        Me.tbSq2P4.TabIndex = 109
        Me.ToolTip1.SetToolTip(Me.tbSq2P4, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq2P3
        '
        Me.tbSq2P3.Location = New System.Drawing.Point(312, 186)
        Me.tbSq2P3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq2P3.Name = "tbSq2P3"
        Me.tbSq2P3.Size = New System.Drawing.Size(23, 22)
        Me.tbSq2P3.TabIndex = 108
        Me.ToolTip1.SetToolTip(Me.tbSq2P3, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq2P2
        '
        Me.tbSq2P2.Location = New System.Drawing.Point(280, 186)
        Me.tbSq2P2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq2P2.Name = "tbSq2P2"
        Me.tbSq2P2.Size = New System.Drawing.Size(23, 22)
        Me.tbSq2P2.TabIndex = 107
        Me.ToolTip1.SetToolTip(Me.tbSq2P2, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq2P1
        '
        Me.tbSq2P1.Location = New System.Drawing.Point(248, 186)
        Me.tbSq2P1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq2P1.Name = "tbSq2P1"
        Me.tbSq2P1.Size = New System.Drawing.Size(23, 22)
        Me.tbSq2P1.TabIndex = 106
        Me.ToolTip1.SetToolTip(Me.tbSq2P1, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
        'tbSq1P16
        '
        Me.tbSq1P16.Location = New System.Drawing.Point(728, 155)
        Me.tbSq1P16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSq1P16.Name = "tbSq1P16"
        Me.tbSq1P16.Size = New System.Drawing.Size(23, 22)
        Me.tbSq1P16.TabIndex = 104
        Me.ToolTip1.SetToolTip(Me.tbSq1P16, "Please Use two Digit number like 21.  Put xx to skip any box(s).")
        '
    End Sub

End Class
