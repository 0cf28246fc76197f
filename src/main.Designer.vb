<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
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
        Me.timerbutt = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'timerbutt
        '
        Me.timerbutt.Location = New System.Drawing.Point(12, 12)
        Me.timerbutt.Name = "timerbutt"
        Me.timerbutt.Size = New System.Drawing.Size(260, 32)
        Me.timerbutt.TabIndex = 0
        Me.timerbutt.Text = "Automatic Shutdown"
        Me.timerbutt.UseVisualStyleBackColor = True
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 56)
        Me.Controls.Add(Me.timerbutt)
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SWFLauncher"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents timerbutt As System.Windows.Forms.Button
End Class
