<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class timertool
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
        Me.components = New System.ComponentModel.Container
        Me.hrbox = New System.Windows.Forms.NumericUpDown
        Me.minbox = New System.Windows.Forms.NumericUpDown
        Me.timelist = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.startbutt = New System.Windows.Forms.Panel
        Me.startlab = New System.Windows.Forms.Label
        Me.counter = New System.Windows.Forms.Timer(Me.components)
        Me.timelab = New System.Windows.Forms.Label
        Me.stopbutt = New System.Windows.Forms.Panel
        Me.stoplab = New System.Windows.Forms.Label
        Me.hrcount = New System.Windows.Forms.NumericUpDown
        Me.mincount = New System.Windows.Forms.NumericUpDown
        Me.seccount = New System.Windows.Forms.NumericUpDown
        Me.Layer1 = New System.Windows.Forms.Panel
        Me.layer2 = New System.Windows.Forms.Panel
        CType(Me.hrbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.minbox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.startbutt.SuspendLayout()
        Me.stopbutt.SuspendLayout()
        CType(Me.hrcount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mincount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seccount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Layer1.SuspendLayout()
        Me.layer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'hrbox
        '
        Me.hrbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hrbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.hrbox.Location = New System.Drawing.Point(8, 43)
        Me.hrbox.Name = "hrbox"
        Me.hrbox.Size = New System.Drawing.Size(93, 22)
        Me.hrbox.TabIndex = 0
        Me.hrbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.hrbox.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'minbox
        '
        Me.minbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.minbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.minbox.Location = New System.Drawing.Point(150, 43)
        Me.minbox.Name = "minbox"
        Me.minbox.Size = New System.Drawing.Size(80, 22)
        Me.minbox.TabIndex = 1
        Me.minbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.minbox.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'timelist
        '
        Me.timelist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.timelist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.timelist.FormattingEnabled = True
        Me.timelist.Items.AddRange(New Object() {"Close The Program", "Shutdown", "Log Off", "Restart"})
        Me.timelist.Location = New System.Drawing.Point(6, 1)
        Me.timelist.Name = "timelist"
        Me.timelist.Size = New System.Drawing.Size(271, 24)
        Me.timelist.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(107, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "HR."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(236, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "MIN."
        '
        'startbutt
        '
        Me.startbutt.BackColor = System.Drawing.Color.Transparent
        Me.startbutt.BackgroundImage = Global.SWFLauncher.My.Resources.Resources.buttBG
        Me.startbutt.Controls.Add(Me.startlab)
        Me.startbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.startbutt.Location = New System.Drawing.Point(6, 83)
        Me.startbutt.Name = "startbutt"
        Me.startbutt.Size = New System.Drawing.Size(271, 32)
        Me.startbutt.TabIndex = 5
        '
        'startlab
        '
        Me.startlab.AutoSize = True
        Me.startlab.BackColor = System.Drawing.Color.Transparent
        Me.startlab.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.startlab.ForeColor = System.Drawing.Color.White
        Me.startlab.Location = New System.Drawing.Point(115, 6)
        Me.startlab.Name = "startlab"
        Me.startlab.Size = New System.Drawing.Size(44, 20)
        Me.startlab.TabIndex = 5
        Me.startlab.Text = "Start"
        '
        'counter
        '
        Me.counter.Interval = 1000
        '
        'timelab
        '
        Me.timelab.AutoSize = True
        Me.timelab.BackColor = System.Drawing.Color.Transparent
        Me.timelab.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.timelab.ForeColor = System.Drawing.Color.White
        Me.timelab.Location = New System.Drawing.Point(76, 32)
        Me.timelab.Name = "timelab"
        Me.timelab.Size = New System.Drawing.Size(127, 29)
        Me.timelab.TabIndex = 6
        Me.timelab.Text = "00 : 00 : 00"
        '
        'stopbutt
        '
        Me.stopbutt.BackColor = System.Drawing.Color.Transparent
        Me.stopbutt.BackgroundImage = Global.SWFLauncher.My.Resources.Resources.buttBG
        Me.stopbutt.Controls.Add(Me.stoplab)
        Me.stopbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopbutt.Location = New System.Drawing.Point(6, 85)
        Me.stopbutt.Name = "stopbutt"
        Me.stopbutt.Size = New System.Drawing.Size(270, 28)
        Me.stopbutt.TabIndex = 6
        '
        'stoplab
        '
        Me.stoplab.AutoSize = True
        Me.stoplab.BackColor = System.Drawing.Color.Transparent
        Me.stoplab.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.stoplab.ForeColor = System.Drawing.Color.White
        Me.stoplab.Location = New System.Drawing.Point(113, 4)
        Me.stoplab.Name = "stoplab"
        Me.stoplab.Size = New System.Drawing.Size(43, 20)
        Me.stoplab.TabIndex = 5
        Me.stoplab.Text = "Stop"
        '
        'hrcount
        '
        Me.hrcount.Location = New System.Drawing.Point(7, 7)
        Me.hrcount.Name = "hrcount"
        Me.hrcount.Size = New System.Drawing.Size(34, 20)
        Me.hrcount.TabIndex = 7
        Me.hrcount.Visible = False
        '
        'mincount
        '
        Me.mincount.Location = New System.Drawing.Point(46, 7)
        Me.mincount.Name = "mincount"
        Me.mincount.Size = New System.Drawing.Size(34, 20)
        Me.mincount.TabIndex = 8
        Me.mincount.Visible = False
        '
        'seccount
        '
        Me.seccount.Location = New System.Drawing.Point(86, 7)
        Me.seccount.Name = "seccount"
        Me.seccount.Size = New System.Drawing.Size(34, 20)
        Me.seccount.TabIndex = 9
        Me.seccount.Visible = False
        '
        'Layer1
        '
        Me.Layer1.BackColor = System.Drawing.Color.Transparent
        Me.Layer1.Controls.Add(Me.timelist)
        Me.Layer1.Controls.Add(Me.seccount)
        Me.Layer1.Controls.Add(Me.hrbox)
        Me.Layer1.Controls.Add(Me.mincount)
        Me.Layer1.Controls.Add(Me.minbox)
        Me.Layer1.Controls.Add(Me.hrcount)
        Me.Layer1.Controls.Add(Me.Label1)
        Me.Layer1.Controls.Add(Me.Label2)
        Me.Layer1.Controls.Add(Me.startbutt)
        Me.Layer1.ForeColor = System.Drawing.Color.White
        Me.Layer1.Location = New System.Drawing.Point(13, 22)
        Me.Layer1.Name = "Layer1"
        Me.Layer1.Size = New System.Drawing.Size(285, 120)
        Me.Layer1.TabIndex = 10
        '
        'layer2
        '
        Me.layer2.BackColor = System.Drawing.Color.Transparent
        Me.layer2.Controls.Add(Me.timelab)
        Me.layer2.Controls.Add(Me.stopbutt)
        Me.layer2.Location = New System.Drawing.Point(13, 153)
        Me.layer2.Name = "layer2"
        Me.layer2.Size = New System.Drawing.Size(285, 121)
        Me.layer2.TabIndex = 11
        '
        'timertool
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(2, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.BackgroundImage = Global.SWFLauncher.My.Resources.Resources.buttBG
        Me.ClientSize = New System.Drawing.Size(314, 161)
        Me.Controls.Add(Me.layer2)
        Me.Controls.Add(Me.Layer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "timertool"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Automatic Shutdown"
        CType(Me.hrbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minbox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.startbutt.ResumeLayout(False)
        Me.startbutt.PerformLayout()
        Me.stopbutt.ResumeLayout(False)
        Me.stopbutt.PerformLayout()
        CType(Me.hrcount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mincount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seccount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Layer1.ResumeLayout(False)
        Me.Layer1.PerformLayout()
        Me.layer2.ResumeLayout(False)
        Me.layer2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents hrbox As System.Windows.Forms.NumericUpDown
    Friend WithEvents minbox As System.Windows.Forms.NumericUpDown
    Friend WithEvents timelist As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents startbutt As System.Windows.Forms.Panel
    Friend WithEvents startlab As System.Windows.Forms.Label
    Friend WithEvents counter As System.Windows.Forms.Timer
    Friend WithEvents timelab As System.Windows.Forms.Label
    Friend WithEvents stopbutt As System.Windows.Forms.Panel
    Friend WithEvents stoplab As System.Windows.Forms.Label
    Friend WithEvents hrcount As System.Windows.Forms.NumericUpDown
    Friend WithEvents mincount As System.Windows.Forms.NumericUpDown
    Friend WithEvents seccount As System.Windows.Forms.NumericUpDown
    Friend WithEvents Layer1 As System.Windows.Forms.Panel
    Friend WithEvents layer2 As System.Windows.Forms.Panel
End Class
