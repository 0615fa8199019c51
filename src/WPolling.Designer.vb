<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WPolling
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.RTB_Polling = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'Timer
        '
        Me.Timer.Interval = 2000
        '
        'RTB_Polling
        '
        Me.RTB_Polling.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RTB_Polling.Location = New System.Drawing.Point(0, 0)
        Me.RTB_Polling.Name = "RTB_Polling"
        Me.RTB_Polling.ReadOnly = True
        Me.RTB_Polling.Size = New System.Drawing.Size(384, 361)
        Me.RTB_Polling.TabIndex = 0
        Me.RTB_Polling.Text = ""
        '
        'WPolling
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 361)
        Me.Controls.Add(Me.RTB_Polling)
        Me.Name = "WPolling"
        Me.Text = "N.A.W. - Polling"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents RTB_Polling As System.Windows.Forms.RichTextBox
End Class
