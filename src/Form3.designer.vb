<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Urgent = New System.Windows.Forms.Button()
        Me.Medium = New System.Windows.Forms.Button()
        Me.Low = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select reminder priority:"
        '
        'Urgent
        '
        Me.Urgent.BackColor = System.Drawing.Color.Red
        Me.Urgent.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Urgent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Urgent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Urgent.Location = New System.Drawing.Point(80, 30)
        Me.Urgent.Name = "Urgent"
        Me.Urgent.Size = New System.Drawing.Size(75, 23)
        Me.Urgent.TabIndex = 1
        Me.Urgent.Text = "Urgent"
        Me.Urgent.UseVisualStyleBackColor = False
        '
        'Medium
        '
        Me.Medium.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Medium.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Medium.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Medium.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Medium.Location = New System.Drawing.Point(80, 59)
        Me.Medium.Name = "Medium"
        Me.Medium.Size = New System.Drawing.Size(75, 23)
        Me.Medium.TabIndex = 2
        Me.Medium.Text = "Medium"
        Me.Medium.UseVisualStyleBackColor = False
        '
        'Low
        '
        Me.Low.BackColor = System.Drawing.Color.LightGray
        Me.Low.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Low.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Low.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Low.Location = New System.Drawing.Point(80, 88)
        Me.Low.Name = "Low"
        Me.Low.Size = New System.Drawing.Size(75, 23)
        Me.Low.TabIndex = 3
        Me.Low.Text = "Low"
        Me.Low.UseVisualStyleBackColor = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(175, 125)
        Me.ControlBox = False
        Me.Controls.Add(Me.Low)
        Me.Controls.Add(Me.Medium)
        Me.Controls.Add(Me.Urgent)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Urgent As Button
    Friend WithEvents Medium As Button
    Friend WithEvents Low As Button
End Class
