<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NoTxt = New System.Windows.Forms.TextBox()
        Me.GEButton = New System.Windows.Forms.Button()
        Me.LaserButton = New System.Windows.Forms.Button()
        Me.RefButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "OPD / Admission No."
        '
        'NoTxt
        '
        Me.NoTxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoTxt.Location = New System.Drawing.Point(168, 12)
        Me.NoTxt.Name = "NoTxt"
        Me.NoTxt.Size = New System.Drawing.Size(120, 21)
        Me.NoTxt.TabIndex = 1
        '
        'GEButton
        '
        Me.GEButton.Location = New System.Drawing.Point(12, 45)
        Me.GEButton.Name = "GEButton"
        Me.GEButton.Size = New System.Drawing.Size(130, 23)
        Me.GEButton.TabIndex = 2
        Me.GEButton.Text = "General Examination"
        Me.GEButton.UseVisualStyleBackColor = True
        '
        'LaserButton
        '
        Me.LaserButton.Location = New System.Drawing.Point(148, 45)
        Me.LaserButton.Name = "LaserButton"
        Me.LaserButton.Size = New System.Drawing.Size(130, 23)
        Me.LaserButton.TabIndex = 3
        Me.LaserButton.Text = "Laser Treatment"
        Me.LaserButton.UseVisualStyleBackColor = True
        '
        'RefButton
        '
        Me.RefButton.Location = New System.Drawing.Point(284, 45)
        Me.RefButton.Name = "RefButton"
        Me.RefButton.Size = New System.Drawing.Size(130, 23)
        Me.RefButton.TabIndex = 4
        Me.RefButton.Text = "Reference Letter"
        Me.RefButton.UseVisualStyleBackColor = True
        '
        'SplashScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(426, 80)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NoTxt)
        Me.Controls.Add(Me.GEButton)
        Me.Controls.Add(Me.LaserButton)
        Me.Controls.Add(Me.RefButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "SplashScreen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VeldaBex"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NoTxt As System.Windows.Forms.TextBox
    Friend WithEvents GEButton As System.Windows.Forms.Button
    Friend WithEvents LaserButton As System.Windows.Forms.Button
    Friend WithEvents RefButton As System.Windows.Forms.Button
End Class
