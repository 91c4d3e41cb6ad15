<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Player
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
        Me.PlayerControl = New AxWMPLib.AxWindowsMediaPlayer
        Me.SuspendLayout()
        '
        'PlayerControl
        '
        Me.PlayerControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlayerControl.Location = New System.Drawing.Point(0, 0)
        Me.PlayerControl.Name = "PlayerControl"
        Me.PlayerControl.Size = New System.Drawing.Size(480, 360)
        Me.PlayerControl.TabIndex = 0
        '
        'Player
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 360)
        Me.Controls.Add(Me.PlayerControl)
        Me.Name = "Player"
        Me.Text = "Sparrow Player"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PlayerControl As AxWMPLib.AxWindowsMediaPlayer
End Class
