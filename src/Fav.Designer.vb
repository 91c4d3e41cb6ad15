<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fav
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fav))
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.f1 = New System.Windows.Forms.RadioButton
        Me.f2 = New System.Windows.Forms.RadioButton
        Me.f3 = New System.Windows.Forms.RadioButton
        Me.f4 = New System.Windows.Forms.RadioButton
        Me.f5 = New System.Windows.Forms.RadioButton
        Me.f6 = New System.Windows.Forms.RadioButton
        Me.f7 = New System.Windows.Forms.RadioButton
        Me.f8 = New System.Windows.Forms.RadioButton
        Me.f9 = New System.Windows.Forms.RadioButton
        Me.f10 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(239, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Will appear in Favorites menu under MyFavorites."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(44, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Priority"
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(251, 50)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 35)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Add"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'f1
        '
        Me.f1.AutoSize = True
        Me.f1.Location = New System.Drawing.Point(7, 38)
        Me.f1.Name = "f1"
        Me.f1.Size = New System.Drawing.Size(31, 17)
        Me.f1.TabIndex = 13
        Me.f1.TabStop = True
        Me.f1.Text = "1"
        Me.f1.UseVisualStyleBackColor = True
        '
        'f2
        '
        Me.f2.AutoSize = True
        Me.f2.Location = New System.Drawing.Point(7, 53)
        Me.f2.Name = "f2"
        Me.f2.Size = New System.Drawing.Size(31, 17)
        Me.f2.TabIndex = 14
        Me.f2.TabStop = True
        Me.f2.Text = "2"
        Me.f2.UseVisualStyleBackColor = True
        '
        'f3
        '
        Me.f3.AutoSize = True
        Me.f3.Location = New System.Drawing.Point(7, 68)
        Me.f3.Name = "f3"
        Me.f3.Size = New System.Drawing.Size(31, 17)
        Me.f3.TabIndex = 15
        Me.f3.TabStop = True
        Me.f3.Text = "3"
        Me.f3.UseVisualStyleBackColor = True
        '
        'f4
        '
        Me.f4.AutoSize = True
        Me.f4.Location = New System.Drawing.Point(7, 83)
        Me.f4.Name = "f4"
        Me.f4.Size = New System.Drawing.Size(31, 17)
        Me.f4.TabIndex = 16
        Me.f4.TabStop = True
        Me.f4.Text = "4"
        Me.f4.UseVisualStyleBackColor = True
        '
        'f5
        '
        Me.f5.AutoSize = True
        Me.f5.Location = New System.Drawing.Point(7, 98)
        Me.f5.Name = "f5"
        Me.f5.Size = New System.Drawing.Size(31, 17)
        Me.f5.TabIndex = 17
        Me.f5.TabStop = True
        Me.f5.Text = "5"
        Me.f5.UseVisualStyleBackColor = True
        '
        'f6
        '
        Me.f6.AutoSize = True
        Me.f6.Location = New System.Drawing.Point(88, 38)
        Me.f6.Name = "f6"
        Me.f6.Size = New System.Drawing.Size(31, 17)
        Me.f6.TabIndex = 18
        Me.f6.TabStop = True
        Me.f6.Text = "6"
        Me.f6.UseVisualStyleBackColor = True
        '
        'f7
        '
        Me.f7.AutoSize = True
        Me.f7.Location = New System.Drawing.Point(88, 53)
        Me.f7.Name = "f7"
        Me.f7.Size = New System.Drawing.Size(31, 17)
        Me.f7.TabIndex = 19
        Me.f7.TabStop = True
        Me.f7.Text = "7"
        Me.f7.UseVisualStyleBackColor = True
        '
        'f8
        '
        Me.f8.AutoSize = True
        Me.f8.Location = New System.Drawing.Point(88, 68)
        Me.f8.Name = "f8"
        Me.f8.Size = New System.Drawing.Size(31, 17)
        Me.f8.TabIndex = 20
        Me.f8.TabStop = True
        Me.f8.Text = "8"
        Me.f8.UseVisualStyleBackColor = True
        '
        'f9
        '
        Me.f9.AutoSize = True
        Me.f9.Location = New System.Drawing.Point(88, 83)
        Me.f9.Name = "f9"
        Me.f9.Size = New System.Drawing.Size(31, 17)
        Me.f9.TabIndex = 21
        Me.f9.TabStop = True
        Me.f9.Text = "9"
        Me.f9.UseVisualStyleBackColor = True
        '
        'f10
        '
        Me.f10.AutoSize = True
        Me.f10.Location = New System.Drawing.Point(88, 98)
        Me.f10.Name = "f10"
        Me.f10.Size = New System.Drawing.Size(37, 17)
        Me.f10.TabIndex = 22
        Me.f10.TabStop = True
        Me.f10.Text = "10"
        Me.f10.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(10, 13)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = " "
        '
        'Fav
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(317, 120)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.f10)
        Me.Controls.Add(Me.f9)
        Me.Controls.Add(Me.f8)
        Me.Controls.Add(Me.f7)
        Me.Controls.Add(Me.f6)
        Me.Controls.Add(Me.f5)
        Me.Controls.Add(Me.f4)
        Me.Controls.Add(Me.f3)
        Me.Controls.Add(Me.f2)
        Me.Controls.Add(Me.f1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Fav"
        Me.Text = "MyFavorite Sites"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents f1 As System.Windows.Forms.RadioButton
    Friend WithEvents f2 As System.Windows.Forms.RadioButton
    Friend WithEvents f3 As System.Windows.Forms.RadioButton
    Friend WithEvents f4 As System.Windows.Forms.RadioButton
    Friend WithEvents f5 As System.Windows.Forms.RadioButton
    Friend WithEvents f6 As System.Windows.Forms.RadioButton
    Friend WithEvents f7 As System.Windows.Forms.RadioButton
    Friend WithEvents f8 As System.Windows.Forms.RadioButton
    Friend WithEvents f9 As System.Windows.Forms.RadioButton
    Friend WithEvents f10 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
