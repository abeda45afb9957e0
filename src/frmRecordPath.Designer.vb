<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecordPath
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btStopPath = New System.Windows.Forms.Button()
        Me.tbPathName = New System.Windows.Forms.TextBox()
        Me.tbAbort = New System.Windows.Forms.Button()
        Me.lblFilename = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btPausePath = New System.Windows.Forms.Button()
        Me.pbPathRecordIndicator = New System.Windows.Forms.PictureBox()
        Me.TimerPathRecord = New System.Windows.Forms.Timer(Me.components)
        Me.btClearAlPaths = New System.Windows.Forms.Button()
        CType(Me.pbPathRecordIndicator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btStopPath
        '
        Me.btStopPath.Location = New System.Drawing.Point(23, 18)
        Me.btStopPath.Name = "btStopPath"
        Me.btStopPath.Size = New System.Drawing.Size(46, 41)
        Me.btStopPath.TabIndex = 0
        Me.btStopPath.Text = "Save Path"
        Me.btStopPath.UseVisualStyleBackColor = True
        '
        'tbPathName
        '
        Me.tbPathName.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.tbPathName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPathName.ForeColor = System.Drawing.Color.White
        Me.tbPathName.Location = New System.Drawing.Point(84, 38)
        Me.tbPathName.Name = "tbPathName"
        Me.tbPathName.Size = New System.Drawing.Size(128, 21)
        Me.tbPathName.TabIndex = 1
        '
        'tbAbort
        '
        Me.tbAbort.Location = New System.Drawing.Point(23, 72)
        Me.tbAbort.Name = "tbAbort"
        Me.tbAbort.Size = New System.Drawing.Size(46, 26)
        Me.tbAbort.TabIndex = 2
        Me.tbAbort.Text = "Abort"
        Me.tbAbort.UseVisualStyleBackColor = True
        '
        'lblFilename
        '
        Me.lblFilename.AutoSize = True
        Me.lblFilename.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFilename.ForeColor = System.Drawing.Color.White
        Me.lblFilename.Location = New System.Drawing.Point(92, 15)
        Me.lblFilename.Name = "lblFilename"
        Me.lblFilename.Size = New System.Drawing.Size(89, 16)
        Me.lblFilename.TabIndex = 3
        Me.lblFilename.Text = "Enter Name"
        '
        'btPausePath
        '
        Me.btPausePath.Image = My.Resources.Resources.Pause_Normal_Red
        Me.btPausePath.Location = New System.Drawing.Point(84, 72)
        Me.btPausePath.Name = "btPausePath"
        Me.btPausePath.Size = New System.Drawing.Size(25, 26)
        Me.btPausePath.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.btPausePath, "Pause Recording")
        Me.btPausePath.UseVisualStyleBackColor = True
        '
        'pbPathRecordIndicator
        '
        Me.pbPathRecordIndicator.Cursor = System.Windows.Forms.Cursors.Default
        Me.pbPathRecordIndicator.Image = My.Resources.Resources.Record_Hot
        Me.pbPathRecordIndicator.Location = New System.Drawing.Point(246, 3)
        Me.pbPathRecordIndicator.Name = "pbPathRecordIndicator"
        Me.pbPathRecordIndicator.Size = New System.Drawing.Size(28, 28)
        Me.pbPathRecordIndicator.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbPathRecordIndicator.TabIndex = 5
        Me.pbPathRecordIndicator.TabStop = False
        '
        'TimerPathRecord
        '
        Me.TimerPathRecord.Interval = 500
        '
        'btClearAlPaths
        '
        Me.btClearAlPaths.Location = New System.Drawing.Point(232, 49)
        Me.btClearAlPaths.Name = "btClearAlPaths"
        Me.btClearAlPaths.Size = New System.Drawing.Size(42, 49)
        Me.btClearAlPaths.TabIndex = 7
        Me.btClearAlPaths.Text = "Clear All Paths"
        Me.btClearAlPaths.UseVisualStyleBackColor = True
        '
        'frmRecordPath
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(286, 110)
        Me.ControlBox = False
        Me.Controls.Add(Me.btClearAlPaths)
        Me.Controls.Add(Me.btPausePath)
        Me.Controls.Add(Me.pbPathRecordIndicator)
        Me.Controls.Add(Me.lblFilename)
        Me.Controls.Add(Me.tbAbort)
        Me.Controls.Add(Me.tbPathName)
        Me.Controls.Add(Me.btStopPath)
        Me.Location = New System.Drawing.Point(300, 540)
        Me.Name = "frmRecordPath"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Record Path"
        Me.TopMost = True
        CType(Me.pbPathRecordIndicator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btStopPath As System.Windows.Forms.Button
    Friend WithEvents tbPathName As System.Windows.Forms.TextBox
    Friend WithEvents tbAbort As System.Windows.Forms.Button
    Friend WithEvents lblFilename As System.Windows.Forms.Label
    Friend WithEvents pbPathRecordIndicator As System.Windows.Forms.PictureBox
    Friend WithEvents btPausePath As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TimerPathRecord As System.Windows.Forms.Timer
    Friend WithEvents btClearAlPaths As System.Windows.Forms.Button
End Class
