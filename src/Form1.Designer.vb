<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.btnWinter = New System.Windows.Forms.Button()
        Me.btnSpring = New System.Windows.Forms.Button()
        Me.btnSummer = New System.Windows.Forms.Button()
        Me.btnFall = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnWinter
        '
        Me.btnWinter.BackColor = System.Drawing.Color.Black
        Me.btnWinter.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWinter.ForeColor = System.Drawing.Color.White
        Me.btnWinter.Location = New System.Drawing.Point(39, 44)
        Me.btnWinter.Name = "btnWinter"
        Me.btnWinter.Size = New System.Drawing.Size(94, 30)
        Me.btnWinter.TabIndex = 0
        Me.btnWinter.Text = "Winter"
        Me.btnWinter.UseVisualStyleBackColor = False
        '
        'btnSpring
        '
        Me.btnSpring.BackColor = System.Drawing.Color.Black
        Me.btnSpring.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpring.ForeColor = System.Drawing.Color.Lime
        Me.btnSpring.Location = New System.Drawing.Point(150, 44)
        Me.btnSpring.Name = "btnSpring"
        Me.btnSpring.Size = New System.Drawing.Size(94, 30)
        Me.btnSpring.TabIndex = 1
        Me.btnSpring.Text = "Spring"
        Me.btnSpring.UseVisualStyleBackColor = False
        '
        'btnSummer
        '
        Me.btnSummer.BackColor = System.Drawing.Color.Black
        Me.btnSummer.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSummer.ForeColor = System.Drawing.Color.Red
        Me.btnSummer.Location = New System.Drawing.Point(266, 44)
        Me.btnSummer.Name = "btnSummer"
        Me.btnSummer.Size = New System.Drawing.Size(94, 30)
        Me.btnSummer.TabIndex = 2
        Me.btnSummer.Text = "Summer"
        Me.btnSummer.UseVisualStyleBackColor = False
        '
        'btnFall
        '
        Me.btnFall.BackColor = System.Drawing.Color.Black
        Me.btnFall.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFall.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnFall.Location = New System.Drawing.Point(379, 44)
        Me.btnFall.Name = "btnFall"
        Me.btnFall.Size = New System.Drawing.Size(94, 30)
        Me.btnFall.TabIndex = 3
        Me.btnFall.Text = "Fall"
        Me.btnFall.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(67, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(378, 22)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Please choose a seasonal theme below."
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(513, 320)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnFall)
        Me.Controls.Add(Me.btnSummer)
        Me.Controls.Add(Me.btnSpring)
        Me.Controls.Add(Me.btnWinter)
        Me.Name = "Form1"
        Me.Text = "Themes Control Panel"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnWinter As System.Windows.Forms.Button
    Friend WithEvents btnSpring As System.Windows.Forms.Button
    Friend WithEvents btnSummer As System.Windows.Forms.Button
    Friend WithEvents btnFall As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
